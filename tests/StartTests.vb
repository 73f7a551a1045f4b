Imports System.IO

' The start (Frm_Main Load) through the program's own modules: support check, INI file, options.
Public Class StartTests

    Private Function ProgrammOrdner() As String
        Dim p = Path.Combine(Path.GetTempPath(), "accsm-start-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(p)
        GlobalV.GlobPfad = p
        Return p
    End Function

    <Fact>
    Public Sub VersionSupport_OutUntilAnActiveLicenceStoresTheVersion()
        Dim p = ProgrammOrdner()
        ' No Status2 yet: the default support version 5.0.0.0 lies below the program's version.
        Assert.Equal("OUT", VersionSupport())
        Assert.Equal("5.0.0.0", GlobalV.GlobSupportVersion)

        ' Without an active licence SupportAktiv stores nothing.
        GlobalV.GlobProtLizenzAktiv = False
        SupportAktiv()
        Assert.Equal("OUT", VersionSupport())

        GlobalV.GlobProtLizenzAktiv = True
        SupportAktiv()
        GlobalV.GlobProtLizenzAktiv = False
        Assert.Equal("OK", VersionSupport())
        Assert.Equal("5.5.3.0", GlobalV.GlobSupportVersion)

        ' A damaged entry decodes to "Error" and counts as 5.0.0.0 again.
        Assert.Equal("Error", FromBase64("kein Base64!"))
        INI_WriteValueToFile("Configuration", "Status2", "kein Base64!", p & "\accmanager.ini")
        Assert.Equal("OUT", VersionSupport())
        Assert.Equal("5.0.0.0", GlobalV.GlobSupportVersion)
    End Sub

    <Fact>
    Public Sub StartIni_WrittenInProgramFolder_OptionsKeepDefaultsUntilSet()
        Dim p = ProgrammOrdner()
        IniSaveStart()
        Assert.Contains("Start=True", File.ReadAllText(Path.Combine(p, "accmanager.ini")))

        GlobalV.GlobAutoUpdate = False
        GlobalV.GlobWaitTimeServerStart = 0
        IniLoadOptionen()
        Assert.Equal(p, GlobalV.GlobPfad)
        Assert.True(GlobalV.GlobAutoUpdate)
        Assert.Equal(1500, GlobalV.GlobWaitTimeServerStart)
        Assert.Equal(0, GlobalV.GlobABereich)
        Assert.Equal(My.Resources.Resources_Lang.BasisSetting, GlobalV.GlobLastSetting)

        ' Section and key names are matched without regard to case, as Windows does.
        File.AppendAllText(Path.Combine(p, "accmanager.ini"), "[update]" & vbCrLf & "autoupdate = False" & vbCrLf &
                           "[SERVER]" & vbCrLf & "Autostart=ON" & vbCrLf)
        IniLoadOptionen()
        Assert.False(GlobalV.GlobAutoUpdate)
        IniReadServerAutostart()
        Assert.True(GlobalV.GlobServAutostart)
        Assert.False(GlobalV.GlobServAutostartKeepAlive)
    End Sub

End Class
