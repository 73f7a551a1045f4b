' Entry lists, drivers, teams, BoP files and car liveries, through the program's own modules and table adapters.
Imports Newtonsoft.Json

''' <summary>
''' Tests in the same xUnit collection never run in parallel with each other. These tests set shared
''' GlobalV path fields.
''' </summary>
<Collection("GlobalV")>
Public Class EntryListTests
    ''' <summary>
    ''' The first entry has race number 7, two drivers and overrideDriverInfo 1. The second has race
    ''' number 12, one driver and no override key.
    ''' </summary>
    Private Const ElistJson As String = "{""entries"":[" &
        "{""drivers"":[{""firstName"":""Anna"",""lastName"":""Berg"",""shortName"":""ABE"",""driverCategory"":1,""playerID"":""S76561198000000001"",""nationality"":2}," &
        "{""firstName"":""Carl"",""lastName"":""Dorn"",""shortName"":""CDO"",""driverCategory"":2,""playerID"":""S76561198000000002"",""nationality"":3}]," &
        """raceNumber"":7,""forcedCarModel"":20,""overrideDriverInfo"":1,""defaultGridPosition"":1,""ballastKg"":5,""restrictor"":2,""isServerAdmin"":0}," &
        "{""drivers"":[{""firstName"":""Eva"",""lastName"":""Fuchs"",""shortName"":""EFU"",""driverCategory"":0,""playerID"":""S76561198000000003"",""nationality"":4}]," &
        """raceNumber"":12,""forcedCarModel"":25,""defaultGridPosition"":2}],""forceEntryList"":1}"

    ' Does what Json_EListeLoad does between reading the file and its closing message box.
    Private Shared Function Import(name As String, Optional json As String = ElistJson) As Integer
        ' TeamName of the deserialized list receives the caller's list name, so importing the same
        ' JSON twice gives two separate lists.
        Dim liste = JsonConvert.DeserializeObject(Of Module_JSONKlassen.eingangsliste)(json)
        liste.TeamName = name
        Dim elist As New DSet_EList.DEntrylistDataTable, teams As New DSet_EList.DEntryTeamDataTable
        Dim fahrer As New DSet_EList.DFahrerDataTable, links As New DSet_EList.DTeamFahrerDataTable
        ' All four tables are loaded with their stored rows before any new row is made, so the New
        ' functions can find drivers that already exist. This is why the second import adds no
        ' driver rows.
        Call New DSet_EListTableAdapters.DEntrylistTA().Fill(elist)
        Call New DSet_EListTableAdapters.DEntryTeamTA().Fill(teams)
        Call New DSet_EListTableAdapters.DFahrerTA().Fill(fahrer)
        Call New DSet_EListTableAdapters.DTeamFahrerTA().Fill(links)
        ' The list ID goes to every team, and each team's ID goes to the links of its drivers, so
        ' teams and links end up under this list.
        Dim listId = EListeErstellen(elist, liste)
        For t = 0 To liste.entries.Length - 1
            Dim teamId = TeamsNew(listId, t, teams, liste)
            For d = 0 To liste.entries(t).drivers.Length - 1
                DriverNew(t, d, fahrer, liste)
                DriverTeamNew(teamId, t, d, links, liste)
            Next
        Next
        ' Nothing reaches the database until these four Update calls, which run after the whole
        ' list has been built in memory.
        Call New DSet_EListTableAdapters.DEntrylistTA().Update(elist)
        Call New DSet_EListTableAdapters.DEntryTeamTA().Update(teams)
        Call New DSet_EListTableAdapters.DFahrerTA().Update(fahrer)
        Call New DSet_EListTableAdapters.DTeamFahrerTA().Update(links)
        Return listId
    End Function

    <Fact>
    Public Sub ImportStoresListTeamsDriversAndLinks_AndDeleteRemovesOnlyThatList()
        TestDb.Create()
        Dim first = Import("Liga")
        Dim second = Import("Liga 2")
        Assert.NotEqual(first, second)

        Dim teams As New DSet_EList.DEntryTeamDataTable
        Call New DSet_EListTableAdapters.DEntryTeamTA().FillBy(teams, second)
        ' The first entry sets overrideDriverInfo to 1 and the second lacks the key, so the flags
        ' read True and False.
        Assert.Equal({"7|20|True", "12|25|False"}, teams.Select(Function(r) $"{r.Startnummer}|{r.ForcedCarmodel}|{r.OverrideDriver}").ToArray())
        Dim fahrer As New DSet_EList.ABF_ELFahrerDataTable
        Call New DSet_EListTableAdapters.ABF_ELFahrerTA().Fill(fahrer)
        Dim team7 = teams.First(Function(r) r.Startnummer = 7).ID
        ' TPos follows the order of the drivers array, and ID_Kategorie takes each driver's
        ' driverCategory, here 1 and 2.
        Assert.Equal({"1|ABE|1", "2|CDO|2"}, fahrer.Where(Function(r) r.ID_Team = team7).OrderBy(Function(r) r.TPos).Select(Function(r) $"{r.TPos}|{r.Kurz}|{r.ID_Kategorie}").ToArray())
        Dim drivers As New DSet_EList.DFahrerDataTable
        Call New DSet_EListTableAdapters.DFahrerTA().Fill(drivers)
        Assert.Equal(3, drivers.Count)   ' the second import finds the drivers already stored
        ' The first driver is linked to a team in both lists, giving two links. Deleting the first
        ' list leaves one.
        Assert.Equal(2, FahrerImTeamVorhanden("S76561198000000001"))
        Assert.Equal(2, TestTeamVorhanden(first))

        EListRekursivDelete(first)
        Assert.Equal(0, TestTeamVorhanden(first))
        Assert.Equal(2, TestTeamVorhanden(second))
        Assert.Equal(1, FahrerImTeamVorhanden("S76561198000000001"))
        ' FahrerrekursivDelete removes the team's driver links, while a driver who never belonged
        ' to that team is still found by TestSteamID.
        FahrerrekursivDelete(team7)
        Assert.Equal(0, TestTeamFahrerVorhanden(team7))
        Assert.Equal(1, TestSteamID("S76561198000000003"))
    End Sub

    <Fact>
    Public Sub TeamsTabShowsOnlyTheChosenListsTeamsAndTheirDrivers()
        TestDb.Create()
        Dim lists = {Import("Liga"), Import("Liga 2")}
        ' A list whose entries array is empty still gets an ID but has no teams; it is used for
        ' the empty selection below.
        Dim leerId = Import("Leer", "{""entries"":[]}")
        Using f As New Form_ELVerwaltung
            f.Show()
            For Each id In lists
                ' After SelectedValue is set, the grid holds only the chosen list's two teams, and
                ' every listed driver row belongs to the team currently selected.
                f.comb_EntryList.SelectedValue = id
                Assert.Equal(2, f.DEntryTeamDataGridView.Rows.Count)
                Assert.StartsWith("2 ", f.Lab_TeamAnzahl.Text)
                Assert.All(f.ABF_ELFahrer.Cast(Of DataRowView), Sub(r) Assert.Equal(f.DEntryTeam.Current("ID"), r("ID_Team")))
            Next
            f.comb_EntryList.SelectedValue = leerId
            Assert.Equal(0, f.DEntryTeamDataGridView.Rows.Count)
            Assert.Equal(0, f.ABF_ELFahrer.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SteamIdGetsPrefixAndLengthCheck()
        ' Test2SteamID adds an S prefix when the ID lacks one and returns two flags. They are 0
        ' and 0 for a prefixed 17-digit ID, and 1 and 1 for the unprefixed 3-digit and 16-digit
        ' IDs.
        Assert.Equal(("S123", 1, 1), Test2SteamID("123"))
        Assert.Equal(("S76561198000000001", 0, 0), Test2SteamID("S76561198000000001"))
        Assert.Equal(("S7656119800000000", 1, 1), Test2SteamID("7656119800000000"))
    End Sub

    <Fact>
    Public Sub ApplyingCopiesEntryListCarsAndBopToTheSetting_AndRemovesThem()
        Dim dir = TestDb.Create()
        GlobPfad = Path.Combine(dir, "Doc")
        GlobSettingPfad = Path.Combine(dir, "Settings")
        ' The livery written to Team_Autos below GlobPfad is the one that applying the list must
        ' copy into cfg\cars.
        GlobCarLiverySettings = GlobPfad & "\Team_Autos"
        Directory.CreateDirectory(Path.Combine(GlobSettingPfad, "S1", "cfg"))
        Directory.CreateDirectory(Path.Combine(GlobPfad, "Eingangslisten"))
        Directory.CreateDirectory(Path.Combine(GlobPfad, "Boplisten"))
        Directory.CreateDirectory(Path.Combine(GlobPfad, "Team_Autos"))
        File.WriteAllText(Path.Combine(GlobPfad, "Eingangslisten", "Liga.json"), ElistJson)
        File.WriteAllText(Path.Combine(GlobPfad, "Boplisten", "Bop.json"), "{""entries"":[]}")
        File.WriteAllText(Path.Combine(GlobPfad, "Team_Autos", "car1.json"), "{}")
        Dim cfg = Path.Combine(GlobSettingPfad, "S1", "cfg")

        ' With True, the list file is copied unchanged to cfg\entrylist.json and the liveries go
        ' to cfg\cars. With False and no name, those files and the cars folder are removed again.
        Assert.True(ElisteAnwenden("S1", "Liga.json", True))
        Assert.True(BopAnwenden("S1", "Bop.json", True))
        Assert.Equal(ElistJson, File.ReadAllText(Path.Combine(cfg, "entrylist.json")))
        Assert.True(File.Exists(Path.Combine(cfg, "cars", "car1.json")))
        Assert.True(File.Exists(Path.Combine(cfg, "bop.json")))

        Assert.True(ElisteAnwenden("S1", "", False))
        Assert.True(BopAnwenden("S1", "", False))
        Assert.False(File.Exists(Path.Combine(cfg, "entrylist.json")))
        Assert.False(Directory.Exists(Path.Combine(cfg, "cars")))
        Assert.False(File.Exists(Path.Combine(cfg, "bop.json")))
    End Sub

    <Fact>
    Public Sub CarLiverySavedAndLoadedBack()
        Dim dir = TestDb.Create()
        GlobCarLiverySettings = dir & "\Team_Autos"
        Directory.CreateDirectory(Path.Combine(dir, "Team_Autos"))
        Using car As New Form_Car
            car.Txt_CarLiverySettingName.Text = "Team7"
            car.Txt_CarTeamname.Text = "Rot"
            car.NUpD_StartNummer.Value = 77
            car.RB_CarLivery6.Checked = True
            car.NUpD_CarLivery.Value = 101
            car.NUpD_SekFarbe.Value = 200
            car.RB_CarsHFF3.Checked = True
            car.Chb_CarEndurance.Checked = True
            ' The values are saved to a JSON file named after Txt_CarLiverySettingName: 77 as
            ' raceNumber, NUpD_CarLivery as skinTemplateKey, NUpD_SekFarbe as skinColor2Id,
            ' RB_CarsHFF3 as rimMaterialType1 3, and the endurance box as 1.
            car.CustomCarSave()
            Dim saved = JsonConvert.DeserializeObject(Of Module_JSONKlassen.customcarlivery)(ReadJson(Path.Combine(dir, "Team_Autos", "Team7.json")))
            Assert.Equal({77, 101, 200, 3, 1}, {saved.raceNumber, saved.skinTemplateKey, saved.skinColor2Id, saved.rimMaterialType1, saved.useEnduranceKit})

            ' FormCarClear empties the form, so the values checked after CustomCarLoad can only
            ' have come from the file.
            car.FormCarClear()
            Assert.Equal("", car.Txt_CarTeamname.Text)
            car.CustomCarLoad(dir & "\Team_Autos\Team7.json")
            Assert.Equal("Team7", car.Txt_CarLiverySettingName.Text)
            Assert.Equal("Rot", car.Txt_CarTeamname.Text)
            Assert.Equal({77D, 101D, 200D}, {car.NUpD_StartNummer.Value, car.NUpD_CarLivery.Value, car.NUpD_SekFarbe.Value})
            Assert.True(car.RB_CarLivery6.Checked AndAlso car.RB_CarsHFF3.Checked AndAlso car.Chb_CarEndurance.Checked)
        End Using
    End Sub
End Class
