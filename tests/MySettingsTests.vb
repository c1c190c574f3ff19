''' <summary>
''' Checks that settings return their default values after Reset, and that a value saved through the
''' shared default instance is read by a new instance until Reset restores the default.
''' </summary>
Public Class MySettingsTests
    <Fact>
    Public Sub HoldsDefaultsOnFirstUse()
        ' Reset first so a value saved earlier cannot spoil these comparisons.
        MySettings.Default.Reset()
        Assert.Equal("\AppData\Roaming\Autodesk\C3D 2015\enu\Support\Profiles\", MySettings.Default.UserProfileDir)
        Assert.Equal("Software\Autodesk\AutoCAD\R20.0\ACAD-E000:409\Profiles", MySettings.Default.UserProfileRegistryKey)
        Assert.Equal("PELTELIN2015C3D", MySettings.Default.ProfileName)
        Assert.Equal("PELTELIN2015.C3D.LOCAL", MySettings.Default.PELTELINLocalDir)
    End Sub

    <Fact>
    Public Sub SavedValueIsReadBackByALaterRun()
        MySettings.Default.ProfileName = "SAVED"
        MySettings.Default.Save()
        Assert.Equal("SAVED", New MySettings().ProfileName)
        ' Reset also keeps SAVED from leaking into other tests.
        MySettings.Default.Reset()
        Assert.Equal("PELTELIN2015C3D", New MySettings().ProfileName)
    End Sub
End Class
