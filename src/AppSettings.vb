' Finds the program's install and per-user folders and holds the per-user settings for the whole
' process. The first access to any shared member builds the shared instance. Its private
' constructor checks the install folders and creates the user folders. It then loads or creates
' config.xml and copies the starter data files. Template, attachment and initial-data paths hang
' off the install base directory, while the data-file paths read _userConfig.DataPath. Callers
' change the object from UserConfig and write it back with the shared SaveUserConfig.
Imports System.Configuration
Imports System.Xml.XPath
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports System.IO

Public Class AppSettings
    ''' <summary>
    ''' Runs once, from the _instance initializer, so an exception thrown here reaches callers as a
    ''' TypeInitializationException on their first shared-member access. The template and
    ''' initial-data folders must exist and hold at least one file; the user and log folders are
    ''' created on demand.
    ''' </summary>
    Private Sub New()
        Dim userConfigPath As String

        '必要なディレクトリが揃っているか
        Dim templatePath As String = GetTemplatePath()
        If Not IO.Directory.Exists(templatePath) OrElse
            IO.Directory.GetFiles(templatePath).Length = 0 Then
            Throw New ApplicationException(String.Format("{0}が存在しません。", "テンプレートファイル"))
        End If

        Dim initialDataPath As String = GetInitialDataPath()
        If Not IO.Directory.Exists(initialDataPath) OrElse
            IO.Directory.GetFiles(initialDataPath).Length = 0 Then
            Throw New ApplicationException(String.Format("{0}が存在しません。", "データファイル"))
        End If

        Dim userAppPath As String = GetUserAppPath()
        If Not IO.Directory.Exists(userAppPath) Then
            IO.Directory.CreateDirectory(userAppPath)
        End If

        Dim logPath As String = GetLogPath()
        If Not IO.Directory.Exists(logPath) Then
            IO.Directory.CreateDirectory(logPath)
        End If


        userConfigPath = IO.Path.Combine(GetUserAppPath(), "config.xml")
        _userConfig = LoadUserConfig(userConfigPath)

        ' CreateUserConfig sets FirstStartFlag to True, so on the run that creates config.xml the
        ' check and copy below are skipped. When the flag is False, a missing DataPath sets
        ' NotFoundDataPath and returns before any file is copied.
        If _userConfig.FirstStartFlag = False Then
            ' 本体のファイルが見つからない(HDD故障 or リモートデスクトップでドライブが切り替わっている)
            If Not IO.Directory.Exists(_userConfig.DataPath) Then
                _notFoundDataPath = True
                Return
            End If
            CopyInitialDataFiles()
        End If

    End Sub

    Private Shared _userConfig As UserConfig
    Private Shared _notFoundDataPath As Boolean

    ''' <summary>
    ''' Creating this runs the private constructor, which sets _userConfig; the instance itself is
    ''' used only to reach the private SaveUserConfig overload.
    ''' </summary>
    Private Shared _instance As New AppSettings

    ''' <summary>
    ''' A new GUID string each time the type is loaded, fixed for the rest of the process.
    ''' </summary>
    Private Shared _processID As String = Guid.NewGuid.ToString()

    Public Shared ReadOnly Property ProcessID As String
        Get
            Return _processID
        End Get
    End Property

    ''' <summary>
    ''' ユーザー固有設定の読み込み(なかったら初期作成する)
    ''' </summary>
    ''' <param name="userConfigPath">ユーザー固有設定の保存先</param>
    Private Function LoadUserConfig(ByVal userConfigPath As String) As UserConfig
        Dim config As UserConfig

        ' An existing file is read and migrated; otherwise a new config is saved, unhidden and
        ' given its DataPath folder, which only this branch creates.
        If IO.File.Exists(userConfigPath) Then
            config = DeserializeFromXmlFile(Of UserConfig)(userConfigPath)
            CheckUpdateUserConfig(config)
        Else
            config = CreateUserConfig()

            ' The save path is GetUserAppPath()\config.xml, the same path the constructor passes
            ' in, so the attribute is cleared on the file just written.
            SaveUserConfig(config)
            CommonTools.RemoveHiddenAttribute(userConfigPath)

            If Not IO.Directory.Exists(config.DataPath) Then
                IO.Directory.CreateDirectory(config.DataPath)
            End If
        End If

        Return config
    End Function

    ''' <summary>
    ''' ユーザー固有設定を作成する
    ''' </summary>
    ''' <returns>ユーザー固有設定</returns>
    Private Function CreateUserConfig() As UserConfig
        ' ConfigVersion comes from the ConfigVersion key of the application configuration file,
        ' and the data folder defaults to DataFiles beside config.xml.
        Dim config As New UserConfig With {.ConfigVersion = ConfigurationManager.AppSettings("ConfigVersion"),
                                           .DataPath = IO.Path.Combine(GetUserAppPath(), "DataFiles"),
                                           .DefaultOutputPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)}
        Dim kenchikikan As New Entity.検査機関(GetFilePath_検査機関())
        config.Organization = kenchikikan.機関名
        config.Representative = kenchikikan.発行者名
        config.FirstStartFlag = True
        Return config
    End Function

    ''' <summary>
    ''' ユーザー固有設定の更新
    ''' </summary>
    Private Sub SaveUserConfig(ByVal userConfig As UserConfig)

        SerializeToXmlFile(IO.Path.Combine(GetUserAppPath(), "config.xml"), userConfig)

    End Sub

    ''' <summary>
    ''' Writes the shared settings object, including changes made through the UserConfig property,
    ''' by way of the private overload on _instance.
    ''' </summary>
    Public Shared Sub SaveUserConfig()
        _instance.SaveUserConfig(_userConfig)
    End Sub

    ''' <summary>
    ''' Only the exact string "1.0" is migrated: it becomes "1.1" after Representative is refreshed
    ''' from the 検査機関 file, and it is saved at once. Any other version passes through unchanged.
    ''' </summary>
    Private Sub CheckUpdateUserConfig(ByVal userConfig As UserConfig)
        '効率を考えたら"1.0","1.1"...として管理しコードで文字列判定してはいけないけど
        'いまは将来設定変更があるなしを見据えてここで
        If userConfig.ConfigVersion = "1.0" Then
            Dim kenchikikan As New Entity.検査機関(GetFilePath_検査機関())
            userConfig.Representative = kenchikikan.発行者名
            userConfig.ConfigVersion = "1.1"
            SaveUserConfig(userConfig)
        End If
    End Sub

    ''' <summary>
    ''' Reads _userConfig, so it works only after the type is initialized, and File.Copy throws if
    ''' DataPath does not exist.
    ''' </summary>
    Public Shared Sub CopyInitialDataFiles()
        Dim filePaths As String() = IO.Directory.GetFiles(GetInitialDataPath())

        For Each sourcePath As String In filePaths
            Dim destinationFilePath As String =
                    IO.Path.Combine(_userConfig.DataPath,
                                    IO.Path.GetFileName(sourcePath))

            ' A file already in the user folder is kept, except 郵便番号データ.xml, which is overwritten
            ' when the installed copy has a later last-write time.
            If Not IO.File.Exists(destinationFilePath) Then
                IO.File.Copy(sourcePath, destinationFilePath)
            ElseIf IO.Path.GetFileName(destinationFilePath) = "郵便番号データ.xml" AndAlso
                    IO.File.GetLastWriteTime(destinationFilePath) < IO.File.GetLastWriteTime(sourcePath) Then

                IO.File.Copy(sourcePath, destinationFilePath, True)

            End If

            ' Runs for every file, copied or not, so a hidden user copy is made visible on each
            ' call.
            CommonTools.RemoveHiddenAttribute(destinationFilePath)

        Next

    End Sub

    Public Shared Function GetAppPath() As String

        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Public Shared Function GetUserAppPath() As String

        Return IO.Path.Combine(Environment.GetFolderPath(
                               Environment.SpecialFolder.ApplicationData),
                               "JALMETRO")
    End Function


    Public Shared Function GetTemplatePath() As String

        Return IO.Path.Combine(GetAppPath(), "Templates")

    End Function

    Public Shared Function GetAttachmentPath() As String

        Return IO.Path.Combine(GetAppPath(), "Attachments")

    End Function

    Public Shared Function GetLogPath() As String
        Return IO.Path.Combine(GetUserAppPath(), "Logs")
    End Function

    Public Shared Function GetInitialDataPath() As String

        Return IO.Path.Combine(GetAppPath(), "DataFiles")

    End Function

    Public Shared Function GetTempPath() As String
        Return IO.Path.GetTempPath()
    End Function
    ''' <summary>
    ''' Only a name: no file is created here, and GetTempDirectoryPath likewise creates no folder.
    ''' </summary>
    Public Shared Function GetTempFileName() As String
        Return Guid.NewGuid.ToString() + ".tmp"
    End Function
    Public Shared Function GetTempFilePath() As String
        Return IO.Path.Combine(GetTempPath, GetTempFileName)
    End Function
    Public Shared Function GetTempDirectoryPath() As String
        Return IO.Path.Combine(GetTempPath, Guid.NewGuid.ToString())
    End Function


    Public Shared Function GetIndexFilePath() As String

        Return IO.Path.Combine(_userConfig.DataPath, "申請書インデックス.xml")

    End Function

    ''' <summary>
    ''' テンプレートファイルのファイルパス取得関数
    ''' </summary>
    ''' <param name="申請書種別">帳票種別</param>
    ''' <returns>ファイルパス</returns>
    Public Shared Function GetTemplateFilePath(ByVal 申請書種別 As Integer) As String
        ' Kinds 1, 2 and 3 share one template, so kind 3 resolves to the same .xml file as kind 1,
        ' while kind 4 uses the name GlobalConst gives for 4.
        Dim filename As String = String.Empty
        Select Case 申請書種別
            Case 1, 2, 3
                'テンプレートファイル名は同一なので1を指定する
                filename = GlobalConst.Get申請書種別名(1, 1)
            Case Else
                filename = GlobalConst.Get申請書種別名(1, 申請書種別)
        End Select
        Return IO.Path.Combine(GetTemplatePath(), filename + ".xml")
    End Function

    Public Shared Function GetDataFilePath(ByVal 物件ID As String, ByVal 申請書ID As String) As String

        ' For example, 物件ID "A01" and 申請書ID "B02" give DataPath\A01\B02.xml; the 物件ID folder is
        ' not created here.
        Return IO.Path.Combine(_userConfig.DataPath, 物件ID, 申請書ID + ".xml")

    End Function

    Public Shared Function GetFilePath_選択リスト() As String
        Return IO.Path.Combine(GetTemplatePath(), "選択リスト.xml")
    End Function

    Public Shared Function GetFilePath_元号マスタ() As String
        Return IO.Path.Combine(GetTemplatePath(), "元号マスタ.xml")
    End Function

    Public Shared Function GetFilePath_検査機関() As String
        Return IO.Path.Combine(GetTemplatePath(), "検査機関.xml")
    End Function

    Public Shared Function GetFilePath_郵便番号データ() As String
        Return IO.Path.Combine(_userConfig.DataPath, "郵便番号データ.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_建築主() As String
        Return IO.Path.Combine(_userConfig.DataPath, "マスタデータ_建築主.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_代理者_設計者() As String
        Return IO.Path.Combine(_userConfig.DataPath, "マスタデータ_代理者_設計者.xml")
    End Function

    Public Shared Function GetCALMETROConfigFilePath() As String
        Return IO.Path.Combine(Environment.GetFolderPath(
                               Environment.SpecialFolder.ApplicationData),
                               "CALMETRO", "Config.xml")
    End Function

    Public Shared Function GetCALMETROConfigValue(ByVal configName As String) As String

        ' The file is loaded on every call, and XDocument.Load throws if it is missing. The XPath
        ' selects the configName child of a root UserConfig element, and an absent element yields
        ' an empty string.
        Dim xElem As XElement = XDocument.Load(GetCALMETROConfigFilePath).XPathSelectElement("UserConfig/" + configName)
        If xElem IsNot Nothing Then
            Return xElem.Value
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Set by the constructor when the saved DataPath is missing and writable from other code.
    ''' </summary>
    Public Shared Property NotFoundDataPath As Boolean
        Get
            Return _notFoundDataPath
        End Get
        Set(ByVal value As Boolean)
            _notFoundDataPath = value
        End Set
    End Property

    Public Shared ReadOnly Property UserConfig As UserConfig
        Get
            Return _userConfig
        End Get
    End Property

End Class
