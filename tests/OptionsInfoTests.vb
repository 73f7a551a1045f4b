' Options screen and update check: the options are saved through Module_Datei.SaveOptionen
' and read back as the next start does; the update check of the Info screen (Version2New) runs
' against the update stand-in server (stubs/UpdateServer), started here on a free port.
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

Public Class OptionsInfoTests

    ''' <summary>
    ''' Each call gets a new folder named with a GUID below the system temp path, so no two calls
    ''' share files.
    ''' </summary>
    Private Shared Function TempDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "accsm-f-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    <Fact>
    Public Sub OptionenGespeichertUndBeimNaechstenStartGelesen()
        Dim d = TempDir()
        Dim iniDatei = d & "\accmanager.ini"
        GlobalV.GlobPfad = d
        Dim f = Standardinstanz(Of Form_Optionen)()
        f.txt_grundpfad.Text = d
        f.txt_pfadsettings.Text = d & "\Settings"
        f.txt_pfadaccserver.Text = d & "\Server"
        f.Chb_FTP.Checked = True
        f.ChB_lastSetting.Checked = True
        f.ChB_autoUpdateSuche.Checked = False
        f.Chb_Tooltipp.Checked = False
        f.Chb_PUpdate.Checked = False
        f.CB_AccsmLog.Checked = True
        ' Index 5 of Cmb_Bereich is read back as GlobABereich 6, and index 1 of Cmb_Sprache as EN
        ' in the ini file.
        f.Cmb_Bereich.SelectedIndex = 5
        f.Cmb_Sprache.SelectedIndex = 1
        f.Num_Waittime.Value = 3000
        f.Txt_OWApiKey.Text = "key1"
        f.Chb_WetterAktiv.Checked = True
        f.Chb_WetterPrivat.Checked = False
        f.Txt_FtpBenutzerName.Text = "user"
        f.Txt_FtpPasswort.Text = "geheim"
        f.Txt_FtpServerAdresse.Text = "127.0.0.1"
        f.Txt_FtpServerPort.Text = "2121"
        f.Txt_FtpServerV_cfg.Text = "/cfg"
        f.Txt_FtpServerV_accs.Text = "" : f.Txt_FtpServerV_result.Text = "" : f.Txt_FtpServerV_car.Text = ""
        Try
            ' SaveOptionen writes the options; the asserts then read accmanager.ini from the temp
            ' folder set as GlobPfad above.
            Assert.True(Module_Datei.SaveOptionen())

            ' The next start: defaults first, then IniLoadOptionen / iniLoadFTP.
            GlobalV.GlobSettingPfad = "x" : GlobalV.GlobAccServerPfad = "x"
            GlobalV.GlobUseFTP = False : GlobalV.GlobAutoUpdate = True : GlobalV.GlobABereich = 0
            GlobalV.GlobWaitTimeServerStart = 1500 : GlobalV.GlobOpenWeatherApiKey = ""
            ' The array has eight empty slots, index 0 to 7. iniLoadFTP fills them in the order
            ' user name, password, address, the accs, cfg, result and car folders, and finally the
            ' port.
            GlobalV.GlobFTParry = New String(7) {}
            InI.IniLoadOptionen()
            InI.iniLoadFTP()

            Assert.Equal(d & "\Settings", GlobalV.GlobSettingPfad)
            Assert.Equal(d & "\Server", GlobalV.GlobAccServerPfad)
            Assert.True(GlobalV.GlobUseFTP)
            Assert.True(GlobalV.GlobLoadLastSetting)
            Assert.False(GlobalV.GlobAutoUpdate)
            Assert.False(GlobalV.GlobToolTipSet)
            Assert.False(GlobalV.GlobPDBUpdate)
            Assert.True(GlobalV.GlobAccsmLogging)
            Assert.Equal(6, GlobalV.GlobABereich)
            Assert.Equal(3000, GlobalV.GlobWaitTimeServerStart)
            Assert.Equal("key1", GlobalV.GlobOpenWeatherApiKey)
            Assert.True(GlobalV.GlobLiveWetterAktiv)
            Assert.False(GlobalV.GlobLiveWetterPrivat)
            Assert.Equal("EN", InI.INI_ReadValueFromFile("Configuration", "Language", "", iniDatei))
            ' The password is stored in the ini file in a form other than the typed text, yet
            ' GlobFTParry receives it back as typed.
            Assert.NotEqual("geheim", InI.INI_ReadValueFromFile("FTP", "Passwort", "", iniDatei))
            Assert.Equal({"user", "geheim", "127.0.0.1", "", "/cfg", "", "", "2121"}, GlobalV.GlobFTParry)
        Finally
            ' These globals are shared with other tests, so language and auto update are restored
            ' even when an assert fails.
            GlobalV.GlobLanguage = "DE"
            GlobalV.GlobAutoUpdate = True
        End Try
    End Sub

    <Fact>
    Public Sub UpdatePruefungGegenStandInServer()
        Dim d = TempDir()
        Dim web = TempDir()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        GlobalV.GlobPfad = d
        InI.INI_WriteValueToFile("Update", "DownloadBase", "http://127.0.0.1:" & port & "/accsm_V5", d & "\accmanager.ini")
        Dim server As New UpdateServer(port, web)
        server.Start()
        Dim info = Standardinstanz(Of Form_Info)()
        ' Application.ProductVersion as the program's own code sees it (here the calling assembly's).
        Dim aktuell = GetType(Form_Info).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion
        Try
            ' No version.ini on the server: the check reports that no version was found.
            Version2New()
            Assert.Equal(My.Resources.Resources_Lang.errorfindappversion, info.Label_neueVarsion.Text)

            File.WriteAllText(Path.Combine(web, "versioninfo.rtf"), "{\rtf1\ansi Neu\par}")
            ' Appending .9 adds one more version component than the current version has, and the
            ' check treats the result as newer.
            Dim neuer = aktuell & ".9"
            File.WriteAllText(Path.Combine(web, "version.ini"), "[Update]" & vbCrLf & "Version=" & neuer & vbCrLf & "Datum=01.12.2026" & vbCrLf & "DLoad=ON" & vbCrLf)
            Version2New()
            Assert.True(GlobalV.GlobIsUpdate)
            Assert.Contains(neuer, info.Label_neueVarsion.Text)
            Assert.Contains("Neu", info.RichTB_Version.Text)
            Assert.True(info.Cmd_UpdateStart.Enabled)

            ' When the server version equals the current one, GlobIsUpdate becomes False and the
            ' start button is disabled again.
            File.WriteAllText(Path.Combine(web, "version.ini"), "[Update]" & vbCrLf & "Version=" & aktuell & vbCrLf & "DLoad=ON" & vbCrLf)
            Version2New()
            Assert.False(GlobalV.GlobIsUpdate)
            Assert.Equal(My.Resources.Resources_Lang.useaktualversion, info.Label_neueVarsion.Text)
            Assert.False(info.Cmd_UpdateStart.Enabled)
        Finally
            server.Stop()
        End Try
    End Sub
End Class
