Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EachStringComesFromTheEmbeddedResources()
        ' Each assertion reads a generated resource property, so renaming a resource key or
        ' changing its default text fails this test.
        Assert.Equal("Easy Connect", DSProxySetting.My.Resources.EasyConnect)
        Assert.Equal("Language Setting", DSProxySetting.My.Resources.langSetting)
        Assert.Equal("Port", DSProxySetting.My.Resources.Port)
        Assert.Equal("Port Enabled", DSProxySetting.My.Resources.Port_En)
    End Sub
End Class
