Imports Newtonsoft.Json.Linq

' Leaderboards and evaluations through the program's own modules, on two result files written here
' (qualifying and race of one profile, three drivers; Carl has no lap in the race).
Public Class ResultsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets its own GUID-named temp
    ''' folder. results is the results folder of the profile Testserver inside it.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "results-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly results As String = root & "\settings\Testserver\results"

    ''' <summary>
    ''' The constructor sets the globals that the program modules read and writes both result files
    ''' before every test. Dispose deletes the whole folder afterwards.
    ''' </summary>
    Public Sub New()
        GlobalV.GlobLanguage = "DE"
        GlobalV.GlobSettingPfad = root & "\settings"
        GlobalV.GlobAppPfad = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(root, "settings", "Testserver", "results"))
        WriteResult("201010_101010_Q.json", "Q", 108000, True)
        WriteResult("201010_111010_R.json", "R", 109000, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(root, True)
    End Sub

    ' Four laps per driver, 700 ms apart per driver, the third lap invalid; written as the ACC server does (UTF-16).
    Private Sub WriteResult(name As String, typ As String, basis As Integer, carlDrives As Boolean)
        ' Each driver row holds first name, last name, short name, player ID, race number and car
        ' model; the last two are parsed with CInt below.
        Dim drivers = {({"Anna", "Alt", "ALT", "S1", "7", "30"}), ({"Bert", "Berg", "BER", "S2", "12", "25"}), ({"Carl", "Conrad", "CON", "S3", "33", "20"})}
        Dim lines As New JArray, laps As New JArray
        For lap = 0 To 3
            For k = 0 To 2
                If k = 2 AndAlso Not carlDrives Then Continue For
                ' In the qualifying (basis 108000), the first driver's laps are 108000, 108150,
                ' 108300 and 108450, and the second driver's run from 108700 to 109150. Lap index
                ' 2 is the invalid one.
                Dim t = basis + k * 700 + lap * 150
                ' The first two splits are t \ 3 and the third is the remainder, so the splits
                ' always add up to t. For 108150 that gives 36050 three times.
                laps.Add(New JObject From {{"carId", k + 1}, {"driverIndex", 0}, {"laptime", t}, {"isValidForBest", lap <> 2},
                                           {"splits", New JArray(t \ 3, t \ 3, t - 2 * (t \ 3))}})
            Next
        Next
        For k = 0 To 2
            Dim d = drivers(k)
            Dim driver = New JObject From {{"firstName", d(0)}, {"lastName", d(1)}, {"shortName", d(2)}, {"playerId", d(3)}}
            Dim noLap = k = 2 AndAlso Not carlDrives
            ' A driver without laps gets Integer.MaxValue as best lap, zero laps and a total equal
            ' to that best. The others get four best laps plus 900 ms, e.g. 4 × 109000 + 900 =
            ' 436900 in the race.
            Dim best As Long = If(noLap, Integer.MaxValue, basis + k * 700)
            Dim s = best \ 3
            lines.Add(New JObject From {
                {"car", New JObject From {{"carId", k + 1}, {"raceNumber", CInt(d(4))}, {"carModel", CInt(d(5))}, {"teamName", ""}, {"drivers", New JArray(driver)}}},
                {"currentDriver", driver}, {"currentDriverIndex", 0}, {"missingMandatoryPitstop", 0}, {"driverTotalTimes", New JArray(If(noLap, 0, 4 * best + 900))},
                {"timing", New JObject From {{"lastLap", best}, {"bestLap", best}, {"totalTime", If(noLap, best, 4 * best + 900)},
                    {"lapCount", If(noLap, 0, 4)}, {"lastSplits", New JArray(s, s, best - 2 * s)}, {"bestSplits", New JArray(s, s, best - 2 * s)}}}})
        Next
        Dim result = New JObject From {{"sessionType", typ}, {"trackName", "monza"}, {"serverName", "Testserver"}, {"metaData", "Liga"},
            {"sessionResult", New JObject From {{"bestlap", basis}, {"bestSplits", New JArray(36000, 36000, basis - 72000)}, {"isWetSession", 0}, {"leaderBoardLines", lines}}},
            {"laps", laps}, {"penalties", New JArray(New JObject From {{"carId", 2}, {"driverIndex", 0}, {"reason", "Cutting"}, {"penalty", "DriveThrough"}, {"violationInLap", 2}})}}
        ' UnicodeEncoding(False, False) writes UTF-16 little-endian without a byte order mark.
        File.WriteAllText(results & "\" & name, result.ToString(), New Text.UnicodeEncoding(False, False))
    End Sub

    ''' <summary>
    ''' Returns one column of every row as strings in table order, ready to compare with an expected
    ''' array.
    ''' </summary>
    Private Shared Function Rows(t As DataTable, col As String) As String()
        Return t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(col))).ToArray()
    End Function

    <Fact>
    Public Sub LeaderboardOfOneResultFile()
        Dim lb = Standardinstanz(Of Form_Leaderboard)()
        FileListResults(results)
        Assert.Equal({"201010_101010_Q.json", "201010_111010_R.json"}, lb.ListBox5.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray())

        ' In the race file, 109000 shows as 1:49.000 and its total 436900 as 7:16.900. The driver
        ' without laps shows --:-- in both columns.
        LeaderBGridFuellen(results & "\201010_111010_R.json")
        Dim t = lb.DSet_EntryList.Tables("DataLeaderB")
        Assert.Equal({"1", "2", "3"}, Rows(t, "Platz"))
        Assert.Equal({"Anna Alt", "Bert Berg", "Carl Conrad"}, Rows(t, "Name"))
        Assert.Equal({"1:49.000", "1:49.700", "--:--"}, Rows(t, "Zeit"))
        Assert.Equal({"7:16.900", "7:19.700", "--:--"}, Rows(t, "GZeit"))
        Assert.Equal({"30", "25", "20"}, Rows(t, "Fahrzeug"))
    End Sub

    <Fact>
    Public Sub HotlapListKeepsEachDriversBestLapOfAllFiles()
        Dim lb = Standardinstanz(Of Form_Leaderboard)()
        Dim t = lb.DSet_EntryList.Tables("DataLeaderB")
        ' The table belongs to the form's default instance and may still hold rows from another
        ' test, so it is emptied first.
        t.Clear()
        HotlapBGridFuellen(results & "\201010_111010_R.json")
        HotlapBGridFuellen(results & "\201010_101010_Q.json")
        ' Each driver keeps the best lap from both files: the qualifying bests 108000, 108700 and
        ' 109400 beat the race laps. The driver missing from the race still appears once.
        HotlapDataSort()
        Assert.Equal({"S1", "S2", "S3"}, Rows(t, "SteamId"))
        Assert.Equal({"1:48.000", "1:48.700", "1:49.400"}, Rows(t, "Zeit"))
        Assert.Equal({"1", "2", "3"}, Rows(t, "Platz"))
    End Sub

    <Fact>
    Public Sub ImportedRaceShowsInTheSessionAnalysis()
        TestDb.Create()
        JsonResultRead(results & "\201010_101010_Q.json")
        JsonResultRead(results & "\201010_111010_R.json")
        ' The stored gap of the leader is zero, the next car's is its distance to him.
        Dim lines As New DSet_LeaderB.ACCLBoardLinesDataTable
        Call New DSet_LeaderBTableAdapters.ACCLBoardLinesTA().Fill(lines)
        ' The first two totals differ by 2800 ms in both files, e.g. 436900 and 439700 in the
        ' race.
        Assert.Equal({0L, 2800L}, lines.Rows.Cast(Of DataRow).OrderBy(Function(r) CInt(r("Platz"))).Select(Function(r) CLng(r("Gap"))).Take(2).ToArray())

        Dim f As New Form_LBGAuswertung
        f.Show()
        Try
            ' The values shown come from the race file: a best lap of 109000, four laps, and a
            ' winner's total of 436900.
            Assert.Equal({"Anna Alt", "Bert Berg", "Carl Conrad"}, {f.Lab_PLatz1.Text, f.Lab_PLatz2.Text, f.Lab_PLatz3.Text})
            Assert.Equal("1:49.000", f.txt_WertBesteRunde.Text)
            Assert.Equal("Anna Alt", f.txt_NameBRunde.Text)
            Assert.Equal({"Anna Alt", "Bert Berg"}, Rows(f.DSet_LBErgebnis.TAB_Sektor1, "Driver").Take(2))
            ' Sector 1 of the race is 109000 \ 3 = 36333 and 109700 \ 3 = 36566, a gap of 233 ms.
            ' The leader's own gap shows as -:-.
            Assert.Equal({"-:-", "0:00.233"}, Rows(f.DSet_LBErgebnis.TAB_Sektor1, "TGap").Take(2))
            Assert.Equal("4", f.txt_WertFRunden.Text)
            Assert.Equal({"4", "7:16.900"}, {f.txt_Runden.Text, f.txt_Rennzeit.Text})
            Assert.Equal(1, f.DSet_LBErgebnis.ABF_Penaltis.Count)
            ' There are two series of four points, one for each of the two drivers who have laps
            ' in the race.
            Assert.Equal(2, f.Chart1.Series.Count)
            Assert.Equal({4, 4}, f.Chart1.Series.Select(Function(s) s.Points.Count).ToArray())

            Dim png = Path.Combine(root, "chart.png")
            f.Chart1.SaveImage(png, 1) ' ChartImageFormat.Png
            ' A file larger than 1000 bytes shows that the chart was rendered with content.
            Assert.True(New FileInfo(png).Length > 1000)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TwoDriversOfOneResultSideBySide()
        TestDb.Create()
        Dim fa = Standardinstanz(Of Form_Fahrerauswertung)()
        fa.Show()
        Try
            Assert.Equal({"Testserver"}, fa.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray())
            fa.ListBox1.SelectedIndex = 0
            ServerListFA()
            Assert.Equal(2, fa.ListBox2.Items.Count)
            fa.ListBox2.SelectedItem = "201010_101010_Q.json"
            ResultValuesRead()
            ' Row 0 of the first grid and row 1 of the second select the first two drivers of the
            ' qualifying file for the side-by-side view.
            fa.DataGridDriver1.Rows(0).Selected = True
            fa.DataGridDriver2.Rows(1).Selected = True
            DriverList1View()
            DriverList2View()

            Assert.Equal("Anna Alt", fa.txtFahrerName1.Text)
            Assert.Equal("BMW M4 GT3", fa.txtFahrzeug1.Text)
            Assert.Equal({"4", "3", "1"}, {fa.txtGesRunden1.Text, fa.txtRundenValid1.Text, fa.txtRundenInvalid1.Text})
            ' Row 1 of the lap grid is the second lap, 108000 + 150.
            Assert.Equal("1:48.150", CStr(fa.DataGridView1.Rows(1).Cells(0).Value))
            ' valid laps 108000, 108150, 108450; invalid 108300; all four
            Assert.Equal({"1:48.200", "1:48.300", "1:48.225"}, {fa.txtD1TimeMittel1.Text, fa.txtD1TimeMittel2.Text, fa.txtD1TimeMittel3.Text})
            Assert.Equal("Bert Berg", fa.txtFahrerName2.Text)
            Assert.Equal("1:48.925", fa.txtD2TimeMittel3.Text)

            ' delete the marked result file (after the Yes of the prompt)
            fa.ListBox2.ClearSelected()
            fa.ListBox2.SelectedItem = "201010_111010_R.json"
            ' DeletResults removes the selected file, and the list is refreshed to the one file
            ' left.
            Assert.True(DeletResults())
            Assert.False(File.Exists(results & "\201010_111010_R.json"))
            Assert.Equal(1, fa.ListBox2.Items.Count)
        Finally
            fa.Close()
        End Try
    End Sub
    ' League evaluation (eSports > Liga, Premium only: the menu item is hidden in the free tier); behind its gate.
    <Fact>
    Public Sub LeagueAveragesOfTheResultFiles()
        TestDb.Create()
        QEGridFuellen(results & "\201010_101010_Q.json", "Testserver")
        QEGridFuellen(results & "\201010_111010_R.json", "Testserver")
        QMittelwert()
        QGesamtMittel()

        Dim q As New DSet_AusW.TB_QErgebnisDataTable
        Call New DSet_AusWTableAdapters.QErgebnisTA().Fill(q)
        Assert.Equal(5, q.Count)
        ' DDatum holds the part of the file name before the session letter.
        Assert.Equal("201010_101010", q(0).DDatum)
        Dim t As New DSet_AusW.TB_QGesamtMittelDataTable
        ' For the first driver: (432900 / 4 = 108225 in the qualifying + 436900 / 4 = 109225 in
        ' the race) / 2 = 108725. The driver without race laps has only the qualifying value,
        ' 438500 / 4 = 109625.
        Call New DSet_AusWTableAdapters.TB_QGesamtMittelTA().Fill(t)
        ' mean lap of each result (total time / laps), averaged over the driver's results
        Assert.Equal({"S1 1:48.725", "S2 1:49.425", "S3 1:49.625"}, t.OrderBy(Function(r) r.SteamID).Select(Function(r) r.SteamID & " " & r.Mittelzeit2).ToArray())
        ' No driver has four averaged results yet, so no cup gets a driver.
        Cupeinteilung()
        Dim c As New DSet_AusW.TB_Cup_1DataTable
        Call New DSet_AusWTableAdapters.TB_Cup_1TA().Fill(c)
        Assert.Empty(c)
    End Sub
End Class
