''' <summary>
''' Every test of the process shares one AppSettings (its Shared constructor runs once), so the
''' temporary home that stands for %APPDATA% is made before it is first touched.
''' </summary>
Public Module TestHome
    Public ReadOnly Path As String = Init()

    Private Function Init() As String
        Dim home = IO.Path.Combine(IO.Path.GetTempPath(), "jalmetro-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        ' Mono answers SpecialFolder.ApplicationData from XDG_CONFIG_HOME.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home)
        ' Mono's file dialogs open on the desktop folder and stop on a message when it is missing.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", home)
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Directory.Delete(home, True)
        Return home
    End Function
End Module
