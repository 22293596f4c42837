''' <summary>
''' Checks that MySettings.Default resets all five settings to zero or empty strings, and that
''' values set and saved come back after a reload. Both tests use the same shared Default instance,
''' so each calls Reset first and does not depend on which test runs first.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Public Sub ResetGivesDefaults()
        Dim settings = MySettings.Default
        settings.Reset()
        Assert.Equal(0, settings.index)
        Assert.Equal("", settings.serveradd)
        Assert.Equal("", settings.serveruser)
        Assert.Equal("", settings.serverpass)
        Assert.Equal("", settings.serverpskey)
    End Sub

    <Fact>
    Public Sub SavedValuesReloadBack()
        Dim settings = MySettings.Default
        settings.Reset()
        settings.index = 2
        settings.serveradd = "vpn.example.org"
        settings.serveruser = "alice"
        settings.serverpass = "secret"
        settings.serverpskey = "psk1"
        settings.Save()
        ' Reload rereads the stored values, so these asserts show that Save persisted them.
        settings.Reload()
        Assert.Equal(2, settings.index)
        Assert.Equal("vpn.example.org", settings.serveradd)
        Assert.Equal("alice", settings.serveruser)
        Assert.Equal("secret", settings.serverpass)
        Assert.Equal("psk1", settings.serverpskey)
    End Sub
End Class
