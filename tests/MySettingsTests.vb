Imports Xunit

Public Class MySettingsTests
    <Fact>
    Public Sub SettingsWithoutAConfigFileReadAsTheirDefaults()
        ' With no config file overriding them, each property returns its declared default, so
        ' changing one of these defaults makes this test fail.
        Dim s = Global.My.MySettings.Default
        Assert.Equal("http://localhost/Area51/Blog/_vti_bin/Lists.asmx", s.ListsWSAddress)
        Assert.Equal("{4CF1D2BB-7EDC-4F63-8191-905C9B5195C5}", s.BlogPostListGUID)
        Assert.Equal("http://oldblog.example/garvorio", s.sr1_OldAttLocation)
        Assert.Equal("Lists.xsd", s.ListsXSDPath)
        Assert.Equal("c:\garvorio30062010.txt", s.BlogImportFilePath)
    End Sub
End Class
