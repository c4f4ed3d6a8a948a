' Holds a user's settings as plain read-write properties: config version, data path, default
' output path, organization, representative and a first-start flag, with no validation or storage
' logic of its own.
Option Strict On

Public Class UserConfig

    ''' <summary>
    ''' The version and both paths start as empty strings, so reading them before any assignment
    ''' never returns Nothing.
    ''' </summary>
    Private _configVersion As String = String.Empty
    Public Property ConfigVersion() As String
        Get
            Return _configVersion
        End Get
        Set(ByVal value As String)
            _configVersion = value
        End Set
    End Property

    Private _dataPath As String = String.Empty
    Public Property DataPath() As String
        Get
            Return _dataPath
        End Get
        Set(ByVal value As String)
            _dataPath = value
        End Set
    End Property

    Private _defaultOutputPath As String = String.Empty
    Public Property DefaultOutputPath() As String
        Get
            Return _defaultOutputPath
        End Get
        Set(ByVal value As String)
            _defaultOutputPath = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the paths, organization and representative start as Nothing until they are set.
    ''' </summary>
    Private _organization As String
    Public Property Organization() As String
        Get
            Return _organization
        End Get
        Set(ByVal value As String)
            _organization = value
        End Set
    End Property

    Private _representative As String
    Public Property Representative() As String
        Get
            Return _representative
        End Get
        Set(ByVal value As String)
            _representative = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as False until a caller sets it.
    ''' </summary>
    Private _firstStartFlag As Boolean
    Public Property FirstStartFlag() As Boolean
        Get
            Return _firstStartFlag
        End Get
        Set(ByVal value As Boolean)
            _firstStartFlag = value
        End Set
    End Property

End Class
