''' <summary>
''' Checks what the first start writes in the test home: version 1.1 of the user config, the
''' organization from the shipped 検査機関 template, a non-empty representative, the DataFiles path,
''' config.xml and the log folder.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartMakesUserConfigFromShippedTemplates()
        Dim home = TestHome.Path
        Dim config = JALMETRO.AppSettings.UserConfig
        Dim organization = XDocument.Load(IO.Path.Combine(AppSettings.GetTemplatePath(), "検査機関.xml")).Root.Element("機関名").Value

        Assert.True(config.FirstStartFlag)
        Assert.Equal("1.1", config.ConfigVersion)
        Assert.Equal(organization, config.Organization)
        Assert.False(String.IsNullOrEmpty(config.Representative))
        Assert.Equal(IO.Path.Combine(home, "JALMETRO", "DataFiles"), config.DataPath)
        Assert.True(File.Exists(IO.Path.Combine(home, "JALMETRO", "config.xml")))
        Assert.True(Directory.Exists(AppSettings.GetLogPath()))
    End Sub

End Class
