Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Newtonsoft.Json.Linq

' Live weather of a server profile (Form_Server weather group) against the stand-in service in stubs/WeatherServer.
Public Class WeatherTests

    ''' <summary>
    ''' Invokes a private instance method of the form by name through reflection, so the test can
    ''' drive the button handlers without clicking them.
    ''' </summary>
    Private Shared Sub CallPrivate(f As Form_Server, name As String, ParamArray args() As Object)
        GetType(Form_Server).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    <Fact>
    Public Sub FetchForTrackThenTakeOverIntoEvent()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "weathertest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        GlobPfad = dir
        GlobLiveWetterPrivat = True
        ' A listener bound to port 0 gets a free port from the system, which is read and released
        ' again for the weather service to take.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server As HttpListener = WeatherServer.Start(port)
        Try
            ' The forecast URL in accmanager.ini is pointed at that local service.
            INI_WriteValueToFile("OWAPI", "UrlForecast", "http://127.0.0.1:" & port & "/v1/forecast", dir & "\accmanager.ini")
            Using f As New Form_Server()
                ' the track table as the database holds it (Saisson 0), Spa chosen
                For Each t In WaccTracks
                    f.DSet_Event.ACCTracks.AddACCTracksRow("ACC", 0, t.Track.ToLower(), t.Track)
                Next
                f.BindingContext = New BindingContext()
                f.FillTrack()
                ' The test expects index 6 to be Spa, as the viewTrack check confirms, and the
                ' saved file name carries the same 6.
                f.comb_track.SelectedIndex = 6
                CallPrivate(f, "InitWetteranzeige")
                ' With these choices the test expects the shown temperature to be hourly entry 24
                ' + 15 = 39 of the saved forecast.
                f.combTag.SelectedIndex = 1
                f.combRaceTime.SelectedIndex = 2
                CallPrivate(f, "cmbWetterAbruf_Click", Nothing, EventArgs.Empty)

                Dim saved As String = Path.Combine(dir, "WetterDaten", "weatherdata_OMA_download_6.json")
                Dim until As Date = Now.AddSeconds(20)
                ' The fetch finishes later, so the loop pumps messages every 50 ms for up to 20
                ' seconds, until the file is saved and the live temperature ends in °C.
                Do While Not (File.Exists(saved) AndAlso f.vaccTemp.Text.EndsWith("°C")) AndAlso Now < until
                    Application.DoEvents()
                    Thread.Sleep(50)
                Loop
                Assert.True(File.Exists(saved), "forecast not saved")
                Assert.Equal("Spa", f.viewTrack.Text)
                Dim temps As Double() = JObject.Parse(File.ReadAllText(saved))("hourly")("temperature_2m").Select(Function(v) CDbl(v)).ToArray()
                Assert.Equal(String.Format("{0} °C", temps(24 + 15)), f.viewTemp.Text)

                CallPrivate(f, "cmbWeathrTransit_Click_1", Nothing, EventArgs.Empty)
                ' Takeover sets the air temperature to the mean of hourly entries 24 to 47,
                ' rounded by CInt to the nearest even integer on a tie; the cloud and rain bars
                ' hold the module values times ten.
                Assert.Equal(CInt(temps.Skip(24).Take(24).Average()), f.TrackBar_ATemp.Value)
                Assert.Equal(CInt(_gCloudACC * 10), f.TrackBar_Clouds.Value)
                Assert.True(f.TrackBar_Clouds.Value > 0)
                Assert.Equal(CInt(_gRainAcc * 10), f.TrackBar_Rain.Value)
                Assert.Equal(_gWVariation, f.TrackBar_Zufall.Value)
            End Using
        Finally
            ' Stops the local service and deletes the temp folder even when an assertion fails.
            server.Stop()
            Directory.Delete(dir, True)
        End Try
    End Sub

End Class
