Imports System.IO
Imports Xunit

Public Class SettingsTests

    <Fact>
    Public Sub SaveKeepsDefaultsAndChanges()
        ' A fresh place for user.config, as on a first start
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        Dim settings As New uTorrent_Regulator.My.MySettings
        settings.conmaxdl = "45"
        ' Save raises SettingsSaving, which reassigns every property, so unchanged defaults are
        ' written along with conmaxdl.
        settings.Save()
        ' A new instance reads back the file that was just saved.
        settings = New uTorrent_Regulator.My.MySettings
        ' beginip and ipstoscan were never set, so they check that defaults survive the save.
        Assert.Equal("192.168.1.1", settings.beginip)
        Assert.Equal(10, settings.ipstoscan.Count)
        Assert.Equal("45", settings.conmaxdl)
    End Sub

End Class
