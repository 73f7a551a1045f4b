Imports System.Threading

''' <summary>
''' Running the game server of a profile: start, running list, player count, stop, timed start and
''' stop, FTP transfer, and the free tier's refusal of the autostart. The stand-in server is built
''' into stubs/accServer/bin/accServer.exe by the README's build step.
''' </summary>
<Collection("GlobalV")>
Public Class ServerRunTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own temp tree; the paths use forward slashes, which both Windows and Unix
    ''' path handling accept.
    ''' </summary>
    Private ReadOnly Tmp As String = Path.Combine(Path.GetTempPath(), "srvrun-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Resets the shared globals the server modules read, so no state leaks in from an earlier
    ''' test: folder paths into the temp tree, an empty running-server table, and the change,
    ''' autostart and all-stop flags.
    ''' </summary>
    Public Sub New()
        GlobPfad = Tmp & "/app"
        GlobSettingPfad = Tmp & "/settings"
        GlobAccServerPfad = Tmp & "/accserver"
        GlobACCLoggingPfad = GlobPfad & "/Logs ACCSM"
        GlobCarLiverySettings = GlobPfad & "/Team_Autos"
        For Each d In {GlobPfad, GlobSettingPfad, GlobAccServerPfad, GlobACCLoggingPfad}
            Directory.CreateDirectory(d)
        Next
        DSet_RunServer2.Clear()
        GlobTxtChanged = False
        GlobServerAutostartIsRunning = False
        GlobServerAllStoppsIsRunning = False
    End Sub

    ''' <summary>
    ''' Every server still listed is stopped before the tree is deleted, since a running executable
    ''' or its open log could block the delete.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RunserverStopAll()
        Directory.Delete(Tmp, True)
    End Sub

    ' A profile as the server form leaves it: cfg folder, Server.ini and an entry list of
    ' Drivers drivers in the program's UTF-16 encoding.
    Private Sub NewProfile(Name As String, Drivers As Integer)
        Directory.CreateDirectory(GlobSettingPfad & "/" & Name & "/cfg")
        Directory.CreateDirectory(GlobSettingPfad & "/" & Name & "/results")
        Dim ini As String = GlobSettingPfad & "/" & Name & "/Server.ini"
        ' Server.ini carries the names and ports; TCP 9231 and UDP 9232 are also the ports in the
        ' timed-start row further down.
        INI_WriteValueToFile("Server", "Servername", Name, ini)
        INI_WriteValueToFile("Server", "Lobbyname", "Lobby " & Name, ini)
        INI_WriteValueToFile("Server", "TCP", "9231", ini)
        INI_WriteValueToFile("Server", "UDP", "9232", ini)
        ' Each driver becomes its own entry with one playerID, S1, S2 and so on; with Drivers 3
        ' the list has three entries, and the first test later waits for three clients in the log.
        Dim drv = String.Join(",", Enumerable.Range(1, Drivers).Select(Function(i) "{""drivers"":[{""playerID"":""S" & i & """}]}"))
        WriteJsonUTF16(GlobSettingPfad & "/" & Name & "/cfg/entrylist.json", "{""entries"":[" & drv & "]}")
    End Sub

    Private Sub InstallStandIn()
        ' Walks up from the test output folder to the first ancestor holding stubs, then copies
        ' accServer.exe from there into the accserver folder set in the constructor.
        Dim d As New DirectoryInfo(AppContext.BaseDirectory)
        Do Until d Is Nothing OrElse Directory.Exists(Path.Combine(d.FullName, "stubs"))
            d = d.Parent
        Loop
        Dim exe As String = Path.Combine(d.FullName, "stubs", "accServer", "bin", "accServer.exe")
        Assert.True(File.Exists(exe), "build the stand-in first: " & exe)
        File.Copy(exe, GlobAccServerPfad & "/accServer.exe")
    End Sub

    ''' <summary>
    ''' Polls Check up to 100 times with 100 ms between tries, about ten seconds in all; it returns
    ''' True at the first success and False if the check never holds.
    ''' </summary>
    Private Function WaitFor(Check As Func(Of Boolean)) As Boolean
        For i = 1 To 100
            If Check() Then Return True
            Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub StartedServerIsListedCountedAndStopped()
        InstallStandIn()
        NewProfile("Srv1", 3)

        ' The start leaves the new process id in GlobServerPId and, as checked below, under
        ' [Server] PID in the profile's Server.ini.
        Assert.True(SettingServerStart("Srv1"))
        Dim pid As Integer = GlobServerPId
        Assert.True(RunningAccServerExist(pid))
        Assert.Equal(CStr(pid), INI_ReadValueFromFile("Server", "PID", "", GlobSettingPfad & "/Srv1/Server.ini"))

        ' The running list survives a restart of the manager.
        DSet_RunServer2.Clear()
        ' The table was emptied just before, so the row found afterwards can only come from
        ' RunningServer_init, not from memory.
        RunningServer_init()
        Assert.Equal(1, GlobServerGesamtStartet)
        Assert.Equal("Srv1", DSet_RunServer2.Tab_RunServer(0).ServerName)

        ' The status view reads the log of the setting named in the list.
        Dim parser As New Class_ParseServerLog With {.PfadLogFile = GlobSettingPfad & "\" & DSet_RunServer2.Tab_RunServer(0).ServerName & "\log\server.log"}
        ' The log grows while the server runs, so the client count is polled until it reaches the
        ' three drivers of the entry list.
        Assert.True(WaitFor(Function() parser.ServerClients = 3))

        ' Stopping clears three records: the process, the running row and the stored PID, which
        ' PIDRead then reports as 0.
        RunserverListStop(pid, "Srv1")
        Assert.False(RunningAccServerExist(pid))
        Assert.Equal(0, DSet_RunServer2.Tab_RunServer.Rows.Count)
        Assert.Equal(0, PIDRead("Srv1"))
    End Sub

    <Fact>
    Public Sub StatusDropsEndedServersAndScheduledStopEndsTheRest()
        InstallStandIn()
        NewProfile("Srv1", 1)
        NewProfile("Srv2", 1)
        Assert.True(SettingServerStart("Srv1"))
        Dim pid1 As Integer = GlobServerPId
        Assert.True(SettingServerStart("Srv2"))
        Dim pid2 As Integer = GlobServerPId

        ' The first process is killed outside the program, so it stays listed until
        ' RunServerStatus removes it, taking the count from 2 to 1.
        Process.GetProcessById(pid1).Kill()
        ' Process.Kill returns before the process has fully ended, hence the wait.
        Assert.True(WaitFor(Function() Not RunningAccServerExist(pid1)))
        RunServerStatus()
        Assert.Equal(1, GlobServerGesamtStartet)

        ' The daily scheduled stop, due from this minute on, stops all listed servers.
        Dim ini As String = GlobPfad & "/accmanager.ini"
        INI_WriteValueToFile("ServerAutostopp", "AktivArt", "3", ini)
        ' The hour and minute come from the clock at this moment, so the stop time is never later
        ' than the call below.
        INI_WriteValueToFile("ServerAutostopp", "Stunde", CStr(Date.Now.Hour), ini)
        INI_WriteValueToFile("ServerAutostopp", "Minute", CStr(Date.Now.Minute), ini)
        AllServerStopps()
        Assert.False(RunningAccServerExist(pid2))
        Assert.Equal(0, DSet_RunServer2.Tab_RunServer.Rows.Count)
        ' ServerIniReset clears the stored PIDs, so the killed Srv1 also reads as 0 afterwards.
        Assert.True(ServerIniReset())
        Assert.Equal(0, PIDRead("Srv1"))
    End Sub

    <Fact>
    Public Sub TimedStartStartsAndStopsTheServer()
        InstallStandIn()
        NewProfile("Srv1", 2)
        ' The database folder is moved under Tmp so Dispose deletes it; GlobCommonData has to be
        ' set again because Create pointed it at the old place.
        Directory.Move(TestDb.Create(), Tmp & "/common")
        GlobCommonData = Tmp & "/common"

        Dim ta As New DSet_ServerTimerTableAdapters.AutoRunServerTA
        Dim tab As New DSet_ServerTimer.Tab_AutoRunServerDataTable
        ' A start one minute ago and a stop one hour ahead put the present inside the window, so
        ' the first ST_ServerStart starts Srv1.
        tab.AddTab_AutoRunServerRow("", 0, "Srv1", "Lobby Srv1", Date.Now.AddMinutes(-1), Date.Now.AddHours(1), 9231, 9232, False)
        ta.Update(tab)

        ' The flag is set again before every ST_ServerStart call in this test.
        GlobChangeServerAdd = True
        ST_ServerStart()
        ' Refilling from the database shows the PID that ST_ServerStart stored for the row.
        ta.Fill(tab)
        Dim pid As Integer = tab(0).PID
        Assert.True(RunningAccServerExist(pid))
        Assert.Equal("Srv1", DSet_RunServer2.Tab_RunServer(0).ServerName)

        ' A stop one second in the past makes the next call stop the server, clear the stored PID
        ' and empty the running list.
        tab(0).Stopp = Date.Now.AddSeconds(-1)
        ta.Update(tab)
        GlobChangeServerAdd = True
        ST_ServerStart()
        Assert.False(RunningAccServerExist(pid))
        ta.Fill(tab)
        Assert.Equal(0, tab(0).PID)
        Assert.Equal(0, DSet_RunServer2.Tab_RunServer.Rows.Count)

        ' A stored PID that now belongs to another program is cleared at the stop time; that program runs on.
        tab(0).PID = Process.GetCurrentProcess().Id
        ' The test process's own id is used because it is certain to be running.
        ta.Update(tab)
        GlobChangeServerAdd = True
        ST_ServerStart()
        ta.Fill(tab)
        Assert.Equal(0, tab(0).PID)
    End Sub

    ' A local FTP server (Debian python3-pyftpdlib) on 127.0.0.1, pointed at by the FTP options.
    <Fact>
    Public Sub FtpUploadsTheProfileAndDownloadsItsResults()
        NewProfile("Srv1", 1)
        WriteJsonUTF16(GlobSettingPfad & "/Srv1/cfg/configuration.json", "{""tcpPort"": 9231}")
        WriteJsonUTF16(GlobSettingPfad & "/Srv1/cfg/settings.json", "{}")
        WriteJsonUTF16(GlobSettingPfad & "/Srv1/cfg/event.json", "{}")
        ' root is the folder the FTP server serves, so uploads land there and downloads come from
        ' there.
        Dim root As String = Tmp & "/ftp"
        ' A folder in the way of settings.json makes that one upload fail; the later items still go.
        Directory.CreateDirectory(root & "/cfg/settings.json")
        Directory.CreateDirectory(root & "/results")
        ' The download must bring this results file into the profile's results folder.
        File.WriteAllText(root & "/results/260101_120000_R.json", "{}")
        ' Random().Next(20000) gives 0 to 19999, so the port lies between 20000 and 39999; the
        ' spread lowers the chance of hitting a port already in use.
        Dim port As Integer = 20000 + New Random().Next(20000)
        Dim ini As String = GlobPfad & "/accmanager.ini"
        ' The FTP options go under [FTP] in accmanager.ini, with the password passed through
        ' ToBase64; the folder keys map cfg, results and cars under the server root.
        For Each kv In {({"Benutzer", "acc"}), ({"Passwort", ToBase64("geheim")}), ({"Serveradr", "127.0.0.1"}), ({"Port", CStr(port)}),
                        ({"DirAccs", "/"}), ({"DirCfg", "/cfg/"}), ({"DirResult", "/results/"}), ({"DirCar", "/cars/"})}
            INI_WriteValueToFile("FTP", kv(0), kv(1), ini)
        Next
        ' pyftpdlib serves root on the chosen port to the user acc, with -w allowing writes.
        Using ftp As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {port} -w -d {root} -u acc -P geheim") With {.UseShellExecute = False})
            Try
                ' Connects again and again until the FTP server accepts TCP on the port; a refused
                ' connection throws and counts as not ready.
                Assert.True(WaitFor(Function()
                                        Try
                                            Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                                                Return True
                                            End Using
                                        Catch ex As Exception
                                            Return False
                                        End Try
                                    End Function))
                GlobSettingName = "Srv1"
                Dim srv = Standardinstanz(Of Form_Server)()
                ' Every option is switched off first, then only configuration, the executable,
                ' settings, events and the leaderboard download are switched on.
                For Each chb In {srv.Chb_Events, srv.Chb_EventRules, srv.Chb_EListeaktiv,
                                 srv.Chb_BoPAktiv, srv.Chb_AssistR, srv.Chb_Cars, srv.Chb_Settings, srv.Chb_FtpDelLeaderboard}
                    chb.Checked = False
                Next
                srv.Chb_Config.Checked = True
                srv.Chb_Accs.Checked = True
                srv.Chb_Settings.Checked = True : srv.Chb_Events.Checked = True
                ' The executable is copied in only now, after the options are set; the test
                ' expects it on the server as accserver.exe in lower case.
                InstallStandIn()
                srv.Chb_FtpLeaderBoard.Checked = True

                FluentFtpUploadNew()
                ' The configuration file must arrive unchanged, byte for byte.
                Assert.Equal(File.ReadAllBytes(GlobSettingPfad & "/Srv1/cfg/configuration.json"), File.ReadAllBytes(root & "/cfg/configuration.json"))
                Assert.True(File.Exists(root & "/accserver.exe"))
                Assert.True(File.Exists(root & "/cfg/event.json"))

                FluentFtpDownloadNew()
                Assert.True(File.Exists(GlobSettingPfad & "/Srv1/results/260101_120000_R.json"))

                ' The chosen direction is saved with the FTP settings and read back.
                srv.RB_FTPdownload.Checked = True
                ' Both directions are saved with download chosen, then the choice is flipped to
                ' upload, so only reading the INI back can turn download on again.
                IniSaveFTPUpload() : IniSaveFTPDownload()
                srv.RB_FTPupload.Checked = True
                IniLoadFTPUpload() : IniLoadFTPDownload()
                Assert.True(srv.RB_FTPdownload.Checked)
            Finally
                ' Killing the FTP process in Finally frees the port even when an assertion fails.
                ftp.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DateParsingReadsTheServerIniFormat()
        ' The first string, with # marks and an empty culture, is read as year-month-day with
        ' single-digit fields and a double space; the second is read with the German culture as
        ' day.month.year.
        Assert.Equal(New Date(2026, 3, 7, 9, 5, 0), DateParsing("#2026-3-7  9:5:00#", ""))
        Assert.Equal(New Date(2026, 12, 24, 18, 30, 0), DateParsing("24.12.2026 18:30:00", "de-DE"))
    End Sub

    <Fact>
    Public Sub AutostartIsRefusedInTheFreeTier()
        ' Every autostart path (list, flags, run) first checks for the Standard tier and then
        ' shows the licence message; the licence check must leave the program there.
        GlobLizenzVersion = "Standard"
        ProtectON()
        Assert.NotEqual("OK", GlobProtStatusStart)
        Assert.Equal("Standard", GlobLizenzVersion)
    End Sub
End Class
