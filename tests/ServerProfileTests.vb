Imports Newtonsoft.Json.Linq

' Server profiles (Form_Server's jobs) through the program's own modules, in a temp folder.
' The modules work on Form_Server's default instance, so the tests reach the same one.
Public Class ServerProfileTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, named by a fresh GUID without
    ''' dashes, so profile files from different runs never meet; Dispose removes the whole tree.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "srvprof-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Points the program's global paths into the temp folder before any module runs: profiles go
    ''' under settings, car files under app\Team_Autos. The empty accmanager.ini gives the modules
    ''' an existing INI file to read and write.
    ''' </summary>
    Public Sub New()
        GlobalV.GlobLanguage = "DE"
        GlobalV.GlobPfad = root & "\app"
        GlobalV.GlobSettingPfad = root & "\settings"
        GlobalV.GlobCarLiverySettings = GlobalV.GlobPfad & "\Team_Autos"
        Directory.CreateDirectory(Path.Combine(root, "app", "Team_Autos"))
        Directory.CreateDirectory(Path.Combine(root, "settings"))
        File.WriteAllText(Path.Combine(root, "app", "accmanager.ini"), "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(root, True)
    End Sub

    ''' <summary>
    ''' Reads a profile's cfg file through the program's own ReadJson and parses it, so the
    ''' assertions see the JSON as the program would load it; JObject.Parse throws on text that is
    ''' not valid JSON.
    ''' </summary>
    Private Function Cfg(setting As String, file As String) As JObject
        Return JObject.Parse(ReadJson(root & "\settings\" & setting & "\cfg\" & file))
    End Function

    <Fact>
    Public Sub TemplateIsListedByName()
        ' Basis_Monza writes a template profile, and DirlistServer fills ListBox1 from the
        ' settings folder; that folder holds only this profile, so the list must be exactly one
        ' item.
        Basis_Monza()
        DirlistServer()

        Assert.Equal("monza", CStr(Cfg("Basis_Monza", "event.json")("track")))
        For Each f In {"configuration.json", "settings.json", "eventRules.json", "assistRules.json"}
            Assert.True(File.Exists(Path.Combine(root, "settings", "Basis_Monza", "cfg", f)), f)
        Next
        Assert.Equal({"Basis_Monza"}, Standardinstanz(Of Form_Server)().ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray())
    End Sub

    <Fact>
    Public Sub ProfileSavedAsNewNameAndLoadedBack()
        ' SettingLoad and SaveSettings work on this default instance, so the test edits its
        ' controls directly.
        Dim f = Standardinstanz(Of Form_Server)()
        ' The track rows are added by hand so comb_track has values to select; a fresh
        ' BindingContext gives the bound controls their currency managers without showing the
        ' form.
        f.DSet_Event.ACCTracks.AddACCTracksRow("ACC", 0, "monza", "Monza")
        f.DSet_Event.ACCTracks.AddACCTracksRow("ACC", 0, "spa", "Spa")
        f.BindingContext = New BindingContext()
        Basis_Monza()
        f.txt_settings.Text = "Basis_Monza"
        SettingLoad("Basis_Monza")
        Assert.Equal("monza", CStr(f.comb_track.SelectedValue))
        ' The template brings three sessions, and after PQQRR the table holds five; the reload
        ' check at the end counts on these numbers.
        Assert.Equal(3, f.DSet_Event.DataEvent.Count)

        ' edit: lobby name, track, event schedule P-Q-Q-R-R
        f.txt_servername.Text = "Testlobby"
        f.comb_track.SelectedValue = "spa"
        ' Clearing first keeps the template's three sessions from mixing with the five that PQQRR
        ' adds.
        f.DSet_Event.DataEvent.Clear()
        PQQRR()
        ' Both the text box and GlobSettingName carry the new name, and the Cfg reads below expect
        ' the save under settings\Neu.
        f.txt_settings.Text = "Neu"
        GlobalV.GlobSettingName = "Neu"
        Assert.True(SaveSettings())

        Assert.Equal("Testlobby", CStr(Cfg("Neu", "settings.json")("serverName")))
        Dim ev = Cfg("Neu", "event.json")
        Assert.Equal("spa", CStr(ev("track")))
        ' Joining the sessionType of every session into one string checks order and count
        ' together: five sessions in the order P, Q, Q, R, R.
        Assert.Equal("PQQRR", String.Concat(ev("sessions").Select(Function(s) CStr(s("sessionType")))))

        ' A pasted port with a letter is refused with a message; the saved configuration.json stays.
        f.txt_udp.Text = "9OO1"
        ' The timer closes the message box raised by the refused port, so the call returns instead
        ' of waiting for a click.
        Using CloseMessageBoxes()
            Jsonconfigsave(root & "\settings\Neu\cfg")
        End Using
        Assert.Equal(9001, CInt(Cfg("Neu", "configuration.json")("udpPort")))

        ' The server name is blanked so the next assertion can only pass if SettingLoad fills it
        ' again from the saved profile.
        f.txt_servername.Text = ""
        SettingLoad("Neu")
        Assert.Equal("Testlobby", f.txt_servername.Text)
        Assert.Equal("spa", CStr(f.comb_track.SelectedValue))
        Assert.Equal(5, f.DSet_Event.DataEvent.Count)
    End Sub

    <Fact>
    Public Sub EventSessionIsEditedByHandAfterBearbeiten()
        ' The test database and the autostart dataset are prepared before the form is shown;
        ' AutoStartServerInit runs only while DSet_ListAutostartServer has no tables, so later
        ' tests reuse what an earlier one built.
        TestDb.Create()
        If DSet_ListAutostartServer.Tables.Count = 0 Then AutoStartServerInit()
        Using f As New Form_Server
            ' Showing the form creates the grid's window, so BeginEdit can create an editing
            ' control.
            f.Show()
            Dim row = f.DSet_Event.DataEvent.AddDataEventRow(My.Resources.Resources_Lang.race, My.Resources.Resources_Lang.sunday, 14, 20, 1)
            f.TabControl2.SelectedTab = f.TabPage4
            f.Cmd_EventEdit.PerformClick()
            ' Column 3 is bound to EventLaenge: the 25 typed there must reach the data row as the
            ' Short value 25.
            f.Grid_Events.CurrentCell = f.Grid_Events(3, 0)
            Assert.True(f.Grid_Events.BeginEdit(True))
            f.Grid_Events.EditingControl.Text = "25"
            Assert.True(f.Grid_Events.EndEdit())
            Assert.Equal(25S, row.EventLaenge)
            ' Resetting the change flag keeps this edit from carrying into later tests through the
            ' shared globals.
            GlobalV.GlobTxtChanged = False
        End Using
    End Sub

    <Fact>
    Public Sub SessionIsAddedInTheNewRowAndABlankOneIsDropped()
        TestDb.Create()
        If DSet_ListAutostartServer.Tables.Count = 0 Then AutoStartServerInit()
        ' The default instance is disposed in Finally, so the next Standardinstanz call gets a new
        ' form.
        Dim f = Standardinstanz(Of Form_Server)()
        Try
            f.Show()
            f.DSet_Event.DataEvent.Clear()
            f.DSet_Event.DataEvent.AddDataEventRow(My.Resources.Resources_Lang.qualifying, My.Resources.Resources_Lang.saturday, 10, 12, 1)
            f.TabControl2.SelectedTab = f.TabPage4
            f.Cmd_EventEdit.PerformClick()
            Dim g = f.Grid_Events
            ' Return after an edit in the last row enters *, another row leaves the blank row again
            g.CurrentCell = g(3, 0)
            g.BeginEdit(True)
            g.EditingControl.Text = "35"
            ' Moving into the new-row line commits the edit on row 0, and leaving it again drops
            ' the blank row, so the table still holds one row, now with length 35.
            g.CurrentCell = g(3, g.NewRowIndex)
            g.CurrentCell = g(0, 0)
            Assert.Equal(1, f.DSet_Event.DataEvent.Count)
            Assert.Equal(35S, f.DSet_Event.DataEvent(0).EventLaenge)

            ' Entering the new row at column 0 starts a second session, and the five columns are
            ' then typed in order.
            g.CurrentCell = g(0, g.NewRowIndex)
            Dim Werte = {My.Resources.Resources_Lang.race, My.Resources.Resources_Lang.saturday, "14", "20", "2"}
            For i = 0 To 4
                g.CurrentCell = g(i, 1)
                g.BeginEdit(True)
                g.EditingControl.Text = Werte(i)
            Next
            ' Leaving row 1 commits it as the second DataEvent row; the day is typed but only the
            ' other four values are compared, as text.
            g.CurrentCell = g(0, 0)
            Dim Neu = f.DSet_Event.DataEvent(1)
            Assert.Equal({My.Resources.Resources_Lang.race, "14", "20", "2"}, {Neu.EventTyp, CStr(Neu.EventStunde), CStr(Neu.EventLaenge), CStr(Neu.EventMulti)})
            Assert.Equal(3, g.Rows.Count) ' both sessions and * again

            g.CurrentCell = g(0, 1)
            f.BindEvent.RemoveAt(1) ' as the Delete key does on the last row
            Assert.Equal({1, 2}, {f.DSet_Event.DataEvent.Count, g.Rows.Count}) ' so OK's checks pass
            ' With a single session left, OK is expected to end the editing and leave
            ' GlobEventChange False.
            f.Cmd_EventOK.PerformClick()
            Assert.False(GlobalV.GlobEventChange)
        Finally
            GlobalV.GlobTxtChanged = False
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MarkedProfileIsDeleted()
        ' Two profiles are made so the test can show that only the selected one is removed.
        Basis_Spa()
        Basis_Zolder()
        DirlistServer()
        ' DeleteSetting takes the profile to delete from ListBox1's selection.
        Standardinstanz(Of Form_Server)().ListBox1.SelectedItem = "Basis_Zolder"

        Assert.True(MySettingns.DeleteSetting())
        Assert.False(Directory.Exists(Path.Combine(root, "settings", "Basis_Zolder")))
        Assert.True(Directory.Exists(Path.Combine(root, "settings", "Basis_Spa")))
    End Sub

    <Fact>
    Public Sub EntryListAndBopAppliedAndRemoved()
        Basis_Imola()
        ' Entry lists and BOP lists come from their own app folders, and car files from
        ' Team_Autos, the folder GlobCarLiverySettings names.
        Directory.CreateDirectory(Path.Combine(root, "app", "Eingangslisten"))
        Directory.CreateDirectory(Path.Combine(root, "app", "Boplisten"))
        File.WriteAllText(Path.Combine(root, "app", "Eingangslisten", "liga.json"), "{""entries"":[]}")
        File.WriteAllText(Path.Combine(root, "app", "Team_Autos", "car1.json"), "{}")
        File.WriteAllText(Path.Combine(root, "app", "Boplisten", "bop1.json"), "{""entries"":[]}")
        ' Filelist fills ListBox2 with the entry lists, and DirListBopListNew fills the ListBox3
        ' passed to it.
        Filelist()
        DirListBopListNew(Standardinstanz(Of Form_Server)().ListBox3)
        Assert.Equal("liga.json", Standardinstanz(Of Form_Server)().ListBox2.Items(0).ToString)
        Assert.Equal("bop1.json", Standardinstanz(Of Form_Server)().ListBox3.Items(0).ToString)
        Dim cfgDir = Path.Combine(root, "settings", "Basis_Imola", "cfg")

        ' With True, the entry list arrives as entrylist.json, the car files under cfg\cars and
        ' the BOP list as bop.json, byte for byte; with False, each of them is removed, the cars
        ' folder too.
        Assert.True(ElisteAnwenden("Basis_Imola", "liga.json", True))
        Assert.True(BopAnwenden("Basis_Imola", "bop1.json", True))
        Assert.True(File.Exists(Path.Combine(cfgDir, "entrylist.json")))
        Assert.True(File.Exists(Path.Combine(cfgDir, "cars", "car1.json")))
        Assert.Equal("{""entries"":[]}", File.ReadAllText(Path.Combine(cfgDir, "bop.json")))

        Assert.True(ElisteAnwenden("Basis_Imola", "liga.json", False))
        Assert.True(BopAnwenden("Basis_Imola", "bop1.json", False))
        Assert.False(File.Exists(Path.Combine(cfgDir, "entrylist.json")))
        Assert.False(Directory.Exists(Path.Combine(cfgDir, "cars")))
        Assert.False(File.Exists(Path.Combine(cfgDir, "bop.json")))
    End Sub
End Class
