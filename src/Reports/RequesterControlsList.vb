' Lays out requester blocks, each made of address, company and name text boxes plus a stamp label,
' in an ActiveReports section report. The collection holds a LocationDefine of layout constants,
' and every section reads it through its Container back-reference, which Add sets. Callers set
' HeaderLabel, add sections, activate some through RequesterCount, then call SetLocations.
' SetLocations sizes the header column from the longest text, may give every section the header
' label's font, passes the X position down and stacks active sections vertically before each
' section places its own controls. UnManageSection entries are active from construction and keep
' their designed vertical positions, moving only horizontally.
Imports System.Collections.ObjectModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Linq

Namespace Reports
    Public Class RequesterControlsList
        Inherits Collection(Of ManageSection)
        ''' <summary>
        ''' Sections reach these constants through Container, so they must be supplied at
        ''' construction before any MaxLenB or SetLocation call.
        ''' </summary>
        Private _locationDefine As LocationDefine
        Private _headerLabel As Label
        ''' <summary>
        ''' Besides activating sections, this value picks the row spacing in SetLocations (below 6
        ''' versus 6 or more).
        ''' </summary>
        Private _requesterCount As Integer
        Private _xLocation As Single
        Private _font As Font

#Region " Subclass"
        ''' <summary>
        ''' Wraps report controls that already exist; the constructor only stores references to them
        ''' and creates nothing.
        ''' </summary>
        Public Class ManageSection
            Protected _addressTextBox As TextBox
            Protected _companyTextBox As TextBox
            Protected _nameTextBox As TextBox
            Protected _stampLabel As Label
            Private _container As RequesterControlsList
            Private _font As Font
            Private _isActive As Boolean
            Private _xLocation As Single
            Private _yLocation As Single

            Public Property Container() As RequesterControlsList
                Get
                    Return _container
                End Get
                Set(ByVal value As RequesterControlsList)
                    _container = value
                End Set
            End Property

            Public Property AddressText() As String
                Get
                    Return _addressTextBox.Text
                End Get
                Set(ByVal value As String)
                    _addressTextBox.Text = value
                End Set
            End Property

            Public Property CompanyText() As String
                Get
                    Return _companyTextBox.Text
                End Get
                Set(ByVal value As String)
                    _companyTextBox.Text = value
                End Set
            End Property

            Public Property NameText() As String
                Get
                    Return _nameTextBox.Text
                End Get
                Set(ByVal value As String)
                    _nameTextBox.Text = value
                End Set
            End Property

            ''' <summary>
            ''' Widest text in bytes, as counted by CommonTools.ByteCount. The name is counted plus
            ''' OffsetSize because SetLocation may left-pad it by that many spaces. Example: address
            ''' 30, company 44, name 40 with OffsetSize 6 gives 46. Container must already be set.
            ''' </summary>
            Public ReadOnly Property MaxLenB() As Integer
                Get
                    Return Math.Max(Math.Max(CommonTools.ByteCount(_addressTextBox.Text), _
                                             CommonTools.ByteCount(_companyTextBox.Text)), _
                                    CommonTools.ByteCount(_nameTextBox.Text) + _container._locationDefine.OffsetSize)
                End Get
            End Property
            Public Property Font() As Font
                Get
                    Return _font
                End Get
                Set(ByVal value As Font)
                    _font = value
                    _addressTextBox.Font = value
                    _companyTextBox.Font = value
                    _nameTextBox.Font = value
                End Set
            End Property


            Public Property IsActive() As Boolean
                Get
                    Return _isActive
                End Get
                Set(ByVal value As Boolean)
                    ' True shows the three text boxes and hides the stamp label. False only
                    ' records the flag and changes no visibility.
                    If value Then
                        _addressTextBox.Visible = True
                        _companyTextBox.Visible = True
                        _nameTextBox.Visible = True
                        _stampLabel.Visible = False
                    End If

                    _isActive = value
                End Set
            End Property

            Public Property XLocation() As Single
                Get
                    Return _xLocation
                End Get
                Set(ByVal value As Single)
                    _xLocation = value
                End Set
            End Property

            Public Property YLocation() As Single
                Get
                    Return _yLocation
                End Get
                Set(ByVal value As Single)
                    _yLocation = value
                End Set
            End Property

            Public Sub New(ByRef address As TextBox, ByRef company As TextBox, ByRef name As TextBox, ByRef stamp As Label)
                ' Sections start inactive and become active through RequesterCount or a subclass
                ' constructor.
                _isActive = False
                _addressTextBox = address
                _companyTextBox = company
                _nameTextBox = name
                _stampLabel = stamp
            End Sub

            ''' <summary>
            ''' Stacks address, company and name downward from (XLocation, YLocation), using each
            ''' box's current height. The stamp goes on the name's row.
            ''' </summary>
            Public Overridable Sub SetLocation(ByVal isMaximumSize As Boolean)
                _addressTextBox.Location = New PointF(XLocation, YLocation)
                _companyTextBox.Location = New PointF(XLocation, YLocation + _addressTextBox.Height)
                With _nameTextBox
                    .Location = New PointF(XLocation, YLocation + _addressTextBox.Height + _companyTextBox.Height)
                    ' Names of at most 60 bytes get OffsetSize leading spaces, the same amount
                    ' MaxLenB reserved in advance.
                    If CommonTools.ByteCount(.Text) <= 60 Then
                        .Text = .Text.PadLeft(.Text.Length + _container._locationDefine.OffsetSize)
                    End If
                End With
                With _stampLabel
                    ' With isMaximumSize the stamp keeps its current X; otherwise it moves to the
                    ' shared StampXLocation.
                    .Location = New PointF(
                        If(isMaximumSize, .Location.X, _container._locationDefine.StampXLocation),
                        YLocation + _addressTextBox.Height + _companyTextBox.Height)
                End With
            End Sub
        End Class

        ''' <summary>
        ''' Variant with its own header label. It is active from construction, and RequesterCount
        ''' and GetActiveControls skip it.
        ''' </summary>
        Public Class UnManageSection
            Inherits ManageSection
            Private _headerLabel As Label

            Public Property HeaderLabel() As Label
                Get
                    Return _headerLabel
                End Get
                Set(ByVal value As Label)
                    _headerLabel = value
                End Set
            End Property

            Public Sub New(ByRef header As Label, ByRef address As TextBox, ByRef company As TextBox, ByRef name As TextBox, ByRef stamp As Label)
                MyBase.New(address, company, name, stamp)
                _headerLabel = header
                Me.IsActive = True
            End Sub

            ''' <summary>
            ''' Keeps every control's current Y, so a YLocation assigned by SetLocations has no
            ''' effect here; only X positions change.
            ''' </summary>
            Public Overrides Sub SetLocation(ByVal isMaximumSize As Boolean)
                With _addressTextBox
                    .Location = New PointF(Me.XLocation, .Location.Y)
                End With
                With _companyTextBox
                    .Location = New PointF(Me.XLocation, .Location.Y)
                End With
                With _nameTextBox
                    .Location = New PointF(Me.XLocation, .Location.Y)
                    If CommonTools.ByteCount(.Text) <= 60 Then
                        .Text = .Text.PadLeft(.Text.Length + Me.Container._locationDefine.OffsetSize)
                    End If
                End With
                With _stampLabel
                    .Location = New PointF(If(Not isMaximumSize, Me.Container._locationDefine.StampXLocation, .Location.X), .Location.Y)
                End With
                With Me.HeaderLabel
                    ' Puts the header so its right edge sits at XLocation, minus the
                    ' BetweenHeadCompany gap unless maximum size. Example: XLocation 1.4, width
                    ' 0.8, gap 0.1 gives X 0.5.
                    .Location = New PointF(Me.XLocation - .Width - If(isMaximumSize, 0, Me.Container._locationDefine.BetweenHeadCompany), .Location.Y)
                End With
            End Sub
        End Class

        ''' <summary>
        ''' Layout constants: header column widths for four text-length tiers, the header-to-text
        ''' gap, the stamp's X position and the count of pad spaces for names.
        ''' </summary>
        Public Class LocationDefine
            Private _headerMaxixmum As Single
            Private _headerOver40 As Single
            Private _headerOver20 As Single
            Private _headerMinimum As Single
            Private _betweenHeadCompany As Single
            Private _stampXLocation As Single
            Private _offsetSize As Integer

            Public Property HeaderMaxixmum() As Single
                Get
                    Return _headerMaxixmum
                End Get
                Set(ByVal value As Single)
                    _headerMaxixmum = value
                End Set
            End Property
            Public Property HeaderOver40() As Single
                Get
                    Return _headerOver40
                End Get
                Set(ByVal value As Single)
                    _headerOver40 = value
                End Set
            End Property
            Public Property HeaderOver20() As Single
                Get
                    Return _headerOver20
                End Get
                Set(ByVal value As Single)
                    _headerOver20 = value
                End Set
            End Property
            Public Property HeaderMinimum() As Single
                Get
                    Return _headerMinimum
                End Get
                Set(ByVal value As Single)
                    _headerMinimum = value
                End Set
            End Property
            Public Property BetweenHeadCompany() As Single
                Get
                    Return _betweenHeadCompany
                End Get
                Set(ByVal value As Single)
                    _betweenHeadCompany = value
                End Set
            End Property
            Public Property StampXLocation() As Single
                Get
                    Return _stampXLocation
                End Get
                Set(ByVal value As Single)
                    _stampXLocation = value
                End Set
            End Property
            Public Property OffsetSize() As Integer
                Get
                    Return _offsetSize
                End Get
                Set(ByVal value As Integer)
                    _offsetSize = value
                End Set
            End Property
        End Class
#End Region

#Region " Property"

        Public Property HeaderLabel() As Label
            Get
                Return _headerLabel
            End Get
            Set(ByVal value As Label)
                _headerLabel = value
            End Set
        End Property

        Public Property RequesterCount() As Integer
            Get
                Return _requesterCount
            End Get
            Set(ByVal value As Integer)
                _requesterCount = value

                ' Walks non-UnManageSection entries from last added to first and activates the
                ' first value of them; it never deactivates. Example: five sections and value 2
                ' activate the fourth and fifth and leave the first three as they were.
                Dim cnt As Integer = 1
                For Each item As ManageSection In Me.Reverse().Where(Function(e) Not TypeOf e Is UnManageSection)
                    If cnt <= value Then
                        item.IsActive = True
                    End If
                    cnt += 1
                Next
            End Set
        End Property

        Public Property XLocation() As Single
            Get
                Return _xLocation
            End Get
            Set(ByVal value As Single)
                _xLocation = value
                ' Every section, UnManageSection entries included, gets the same X.
                For Each item As ManageSection In Me
                    item.XLocation = _xLocation
                Next
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                ' Only the three text boxes of each section take the font; stamp labels are not
                ' changed.
                For Each item As ManageSection In Me
                    item.Font = value
                Next
            End Set
        End Property
#End Region

        Public Sub New(ByVal locationDefine As LocationDefine)
            _locationDefine = locationDefine
        End Sub

        ''' <summary>
        ''' Shadows the base Add so the Container back-reference gets set. Items put in through
        ''' other Collection members get no Container.
        ''' </summary>
        Public Overloads Sub Add(ByVal item As ManageSection)
            MyBase.Add(item)
            item.Container = Me
        End Sub

        ''' <summary>
        ''' Needs HeaderLabel set and at least one section, since Max over an empty sequence throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Sub SetLocations(ByVal detailHeight As Single, ByVal 判定区分 As Integer, ByVal 申請書種別 As Integer)

            Dim necessaryHeight As Single = 0
            Dim locationY As Single = 0
            Dim locationX As Single = _headerLabel.Width
            ' Longest text in bytes across all sections, active or not, including the name padding
            ' reserve.
            Dim necessaryByte As Integer = Me.ToList().Select(Function(e) e.MaxLenB).Max()

            With _locationDefine
                ' Over 80 bytes uses HeaderMaxixmum with no gap and keeps the current fonts. Each
                ' shorter tier adds the gap and gives every section the header label's font.
                If necessaryByte > 80 Then
                    necessaryHeight = .HeaderMaxixmum
                ElseIf necessaryByte > 40 Then
                    necessaryHeight = .HeaderOver40
                    locationX += .BetweenHeadCompany
                    Me.Font = Me.HeaderLabel.Font
                ElseIf necessaryByte > 20 Then
                    necessaryHeight = .HeaderOver20
                    locationX += .BetweenHeadCompany
                    Me.Font = Me.HeaderLabel.Font
                Else
                    necessaryHeight = .HeaderMinimum
                    locationX += .BetweenHeadCompany
                    Me.Font = Me.HeaderLabel.Font
                End If
            End With

            ' Example: header width 1.0, gap 0.1 and HeaderOver40 0.3 give XLocation 1.4, and the
            ' header label is placed at X 0.3.
            locationX += necessaryHeight
            Me.XLocation = locationX

            locationY = 0.2F
            Me.HeaderLabel.Location = New PointF(necessaryHeight, locationY)

            Dim cnt As Integer = 0
            ' Takes active sections in collection order. UnManageSection entries still use up a
            ' row index here even though their override ignores YLocation.
            For Each item As ManageSection In Me.ToList().Where(Function(r) r.IsActive)
                ' Row pitch is 0.6 (0.52 from six requesters up) in these two cases and 0.46
                ' otherwise. Example: third active row at pitch 0.6 gets Y 0.2 + 1.2 = 1.4.
                If 判定区分 = GlobalConst.判定区分.通常 OrElse 申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                    If RequesterCount < 6 Then
                        item.YLocation = locationY + (0.6F * cnt)
                    Else
                        item.YLocation = locationY + (0.52F * cnt)
                    End If
                Else
                    item.YLocation = locationY + (0.46F * cnt)
                End If
                ' The stamp-position threshold is 70 bytes, not the 80 of the header tier, so from
                ' 71 to 80 bytes the header uses HeaderOver40 while stamps keep their current X.
                item.SetLocation(necessaryByte > 70)
                item = Nothing
                cnt += 1
            Next
        End Sub

        ''' <summary>
        ''' Lazy query, so it reflects IsActive values at the time it is enumerated.
        ''' </summary>
        Public Function GetActiveControls() As System.Collections.Generic.IEnumerable(Of ManageSection)
            Return Me.Where(Function(e) e.IsActive AndAlso Not TypeOf e Is UnManageSection)
        End Function
    End Class
End Namespace
