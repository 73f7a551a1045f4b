' Moves race entry lists between a typed DataSet backed by table adapters and JSON files, and
' copies chosen files into a server setting's cfg folder. Export reads one list with its teams and
' their drivers, builds the eingangsliste object graph and serializes it. Import deserializes the
' same shape and writes rows in parent-to-child order, reading each new database ID before
' creating the rows that reference it. The three module-level counters are shared by
' Json_EListeLoad and DriverNew and are reset in each import before any entry is read. Further
' helpers count existing rows, check a Steam ID's format, load a leaderboard result file into the
' LBoard table, and delete teams together with their driver memberships.
Imports Newtonsoft.Json
Imports System.IO
Imports Ionic.Zip
Imports System.Text

Namespace AccServerManagerV4
Module Module_ELVerwaltung
    ''' <summary>
    ''' Teams read from the import file in the current Json_EListeLoad run, shown in its closing
    ''' message.
    ''' </summary>
    Dim AllTeamCount As Integer
    ''' <summary>
    ''' Driver entries read in the current import, counted once per team slot, so a driver listed in
    ''' two teams counts twice.
    ''' </summary>
    Dim AllDriverCount As Integer
    ''' <summary>
    ''' Drivers actually added to the driver table by DriverNew; drivers whose Steam ID is already
    ''' stored do not count.
    ''' </summary>
    Dim NewDriverCount As Integer
    ''' <summary>
    ''' Exports the entry list selected in Form_ELVerwaltung to a JSON file named after the text
    ''' box, asking before an existing file is overwritten. It loads only the selected list's teams
    ''' but all driver-in-team rows, then narrows those per team in memory.
    ''' </summary>
    Sub Json_EListeSave()
        Dim Export As eingangsliste
        Export = New eingangsliste
        Dim Team As Module_JSONKlassen.Entry
        Dim Driver As Module_JSONKlassen.Driver
        Dim ELIstID As String
        Dim Pfad As String
        Dim Dateiname As String
        ' The combo box's selected value is the entry list's database ID and drives both the team
        ' query and the list row lookup below.
        ELIstID = Form_ELVerwaltung.Comb_ELErstellen.SelectedValue
        ' A configured export folder wins; otherwise the file goes to the Eingangslisten folder
        ' under the program path, the same folder ElisteAnwenden copies lists from.
        If GlobPfadExport <> "" Then
            Pfad = GlobPfadExport
            Dateiname = Form_ELVerwaltung.txt_NewEntryLIstName.Text
        Else
            Pfad = GlobPfad & "\Eingangslisten"
            Dateiname = Form_ELVerwaltung.txt_NewEntryLIstName.Text
        End If
        Dim EListTA As DSet_EListTableAdapters.DEntrylistTA
        EListTA = New DSet_EListTableAdapters.DEntrylistTA
        Dim TeamTA As DSet_EListTableAdapters.DEntryTeamTA
        TeamTA = New DSet_EListTableAdapters.DEntryTeamTA
        Dim DriverInTeamTA As DSet_EListTableAdapters.ABF_ELFahrerTA
        DriverInTeamTA = New DSet_EListTableAdapters.ABF_ELFahrerTA

        Dim EListDTable As DataTable
        EListDTable = New DSet_EList.DEntrylistDataTable
        Dim TeamDTable As DataTable
        TeamDTable = New DSet_EList.DEntryTeamDataTable
        Dim DriverInTeamDTable As DataTable
        DriverInTeamDTable = New DSet_EList.ABF_ELFahrerDataTable

        EListDTable.Clear()
        TeamDTable.Clear()
        DriverInTeamDTable.Clear()

        ' Lists and driver rows are loaded in full, teams only for the chosen list; the driver
        ' rows are filtered per team inside the loop.
        EListTA.Fill(EListDTable)
        TeamTA.FillBy(TeamDTable, ELIstID)
        DriverInTeamTA.Fill(DriverInTeamDTable)

        Dim TArray As Integer
        Dim EArray As Integer
        Export = New eingangsliste

        Dim SelectQueryString As String
        SelectQueryString = "ID = '" & ELIstID & "'"
        Dim EListROWS() As DataRow
        EListROWS = EListDTable.Select(SelectQueryString)

        Dim ELIstLength As Integer
        ELIstLength = EListROWS.Length
        Dim Force As String
        Dim EliForce As Boolean
        ' The selected ID is expected to match a row; the first match supplies ForceEL and the
        ' description.
        EliForce = EListROWS(0)("ForceEL")
        ' ForceEL True becomes 1 and False becomes 0, the numeric form that EListeErstellen reads
        ' back on import.
        If EliForce = True Then
            Force = 1
        ElseIf EliForce = False Then
            Force = 0
        End If

        Dim TeamName As String
        Dim TBeschreibung As String

        ' The list name typed in the text box is written into the object's TeamName field; on
        ' import, EListeErstellen reads that same field as the list name.
        TeamName = Form_ELVerwaltung.txt_NewEntryLIstName.Text
        ' A NULL description is exported as an empty string so the JSON value is never null.
        If IsDBNull(EListROWS(0)("EBeschreibung")) = True Or IsNothing(EListROWS(0)("EBeschreibung")) = True Then
            TBeschreibung = ""
        Else
            TBeschreibung = EListROWS(0)("EBeschreibung")
        End If
        Export.TeamName = TeamName
        Export.Beschreibung = TBeschreibung
        Export.forceEntryList = Force
        Dim TCounter1 As Integer
        TCounter1 = 0
        Dim TCounter2 As Integer
        ' ReDim takes an upper bound, so Count - 1 gives exactly one slot per team: three teams
        ' give entries(2) with indices 0 to 2, and zero teams give an empty array.
        TCounter2 = TeamDTable.Rows.Count - 1
        ReDim Preserve Export.entries(TCounter2)

        For Each TeamRow As DataRow In TeamDTable.Rows
            Team = New Module_JSONKlassen.Entry

            Team.TeamName = TeamRow("Teamname")
            Team.raceNumber = TeamRow("Startnummer")
            Team.forcedCarModel = TeamRow("ForcedCarmodel")
            ' Each database Boolean flag is written as 1 or 0; TeamsNew applies the reverse
            ' mapping on import.
            If TeamRow("OverrideDriver") = True Then
                Team.overrideDriverInfo = 1
            Else
                Team.overrideDriverInfo = 0
            End If
            ' A NULL custom car is exported as an empty string.
            If IsNothing(TeamRow("CastomCar")) = True Or IsDBNull(TeamRow("CastomCar")) = True Then
                Team.customCar = ""
            Else
                Team.customCar = TeamRow("CastomCar")
            End If
            If TeamRow("OverrideCar") = True Then
                Team.overrideCarModelForCustomCar = 1
            Else
                Team.overrideCarModelForCustomCar = 0
            End If
            If TeamRow("OverrideAdmin") = True Then
                Team.isServerAdmin = 1
            Else
                Team.isServerAdmin = 0
            End If
            Team.defaultGridPosition = TeamRow("GridPos")
            Team.ballastKg = TeamRow("BoP_Balast")
            Team.restrictor = TeamRow("BoP_Restrictor")

            Dim Fahrer As Module_JSONKlassen.Driver
            Dim SortString As String
            SortString = "SteamID ASC"
            Dim SelectQueryFahrer As String
            Dim Fahrer2 As DataRow()
            Dim Zaehler As Integer
            Zaehler = 0
            Dim TID As Integer
            TID = CInt(TeamRow("ID"))
            ' Only this team's driver rows are selected, ordered by TPos; the earlier SteamID sort
            ' string is replaced before use, so a team whose rows have TPos 2 and 1 exports the
            ' TPos 1 driver first.
            SelectQueryFahrer = "ID_Team = '" & TID & "'"
            SortString = "TPos ASC"

            Fahrer2 = DriverInTeamDTable.Select(SelectQueryFahrer, SortString)
            Dim DriverQ As Integer
            DriverQ = Fahrer2.Length - 1
            ' Same bound rule as for the teams: one array slot per selected driver row.
            ReDim Preserve Team.drivers(DriverQ)

            For j = 0 To Fahrer2.Length - 1 Step 1
                Fahrer = New Module_JSONKlassen.Driver

                Fahrer.playerID = Fahrer2(j)("steamID")
                Fahrer.firstName = Fahrer2(j)("Vorname")
                Fahrer.lastName = Fahrer2(j)("Nachname")
                Fahrer.shortName = Fahrer2(j)("Kurz")
                Fahrer.driverCategory = Fahrer2(j)("ID_Kategorie")
                Fahrer.cupCategory = Fahrer2(j)("ID_Cup")
                Fahrer.nationality = Fahrer2(j)("Nation")
                ' Zaehler advances in step with j, so drivers keep the TPos order.
                Team.drivers(Zaehler) = Fahrer
                Zaehler = Zaehler + 1

            Next

            Console.WriteLine("Team: {0}", TeamRow("Teamname"))
            ' TCounter1 runs from 0 to Count - 1 in the order of TeamDTable.Rows, filling exactly
            ' the slots sized above.
            Export.entries(TCounter1) = Team

            TCounter1 = TCounter1 + 1

        Next

        Console.WriteLine(New String("-", 40))

        Dim PfadFinal As String
        Dim Inhalt As String
        Dim Result As Integer
        Dim Answer As DialogResult

        ' The name gets a .json extension, so a folder plus the name Liga gives folder\Liga.json.
        PfadFinal = Pfad & "\" & Dateiname & ".json"
        Inhalt = JsonConvert.SerializeObject(Export, Formatting.Indented)
        ' FileAction with "exist" returns 1 when the file is already there, which triggers the
        ' overwrite question.
        Result = FileAction(PfadFinal, "exist")

        If Result = 1 Then
            Answer = MessageBox.Show(My.Resources.Resources_Lang.entrylistexist, "ACC ServerManager", MessageBoxButtons.YesNo)
            ' Yes has no statements and falls through to the write, overwriting the file; No
            ' leaves without writing.
            If Answer = Windows.Forms.DialogResult.Yes Then
            ElseIf Answer = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        WriteJsonUTF16(PfadFinal, Inhalt)
        MessageBox.Show(My.Resources.Resources_Lang.entrylistcreate, "ACC ServerManager")
    End Sub

    ''' <summary>
    ''' Imports a JSON entry list file into the database, naming the new list after the file. Unless
    ''' Chb_NurFahrer is checked, it creates the list and its teams and links each driver to its new
    ''' team; in both modes drivers are added to the driver table when their Steam ID is not yet
    ''' stored.
    ''' </summary>
    Public Sub Json_EListeLoad(ElistImportPfad As String)
        Dim Import As eingangsliste
        Import = New eingangsliste
        Dim Name As String
        Name = Path.GetFileNameWithoutExtension(ElistImportPfad)
        Dim Inhalt As String
        Dim pos As Integer
        Dim fpos As Integer
        Dim TeamID As Integer

        Dim EListTA As DSet_EListTableAdapters.DEntrylistTA
        EListTA = New DSet_EListTableAdapters.DEntrylistTA
        Dim TeamTA As DSet_EListTableAdapters.DEntryTeamTA
        TeamTA = New DSet_EListTableAdapters.DEntryTeamTA
        Dim DriverTA As DSet_EListTableAdapters.DFahrerTA
        DriverTA = New DSet_EListTableAdapters.DFahrerTA
        Dim TeamFahrerTA As DSet_EListTableAdapters.DTeamFahrerTA
        TeamFahrerTA = New DSet_EListTableAdapters.DTeamFahrerTA

        Dim EListDTable As DataTable
        EListDTable = New DSet_EList.DEntrylistDataTable
        Dim TeamDTable As DataTable
        TeamDTable = New DSet_EList.DEntryTeamDataTable
        Dim FahrerDTable As DataTable
        Dim TeamFahrerDTable As DataTable
        TeamFahrerDTable = New DSet_EList.DTeamFahrerDataTable
        FahrerDTable = New DSet_EList.DFahrerDataTable

        ' All four tables are loaded whole so the duplicate-name check, the Max(ID) lookups and
        ' DriverNew's Steam ID lookups see every stored row.
        EListTA.Fill(EListDTable)
        TeamTA.Fill(TeamDTable)
        DriverTA.Fill(FahrerDTable)
        TeamFahrerTA.Fill(TeamFahrerDTable)

        Inhalt = ReadJson(ElistImportPfad)

        ' ReadJson signals a read failure with the string Fail; nothing is imported then.
        If Inhalt = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: settings.json", "Prozedur jsonsettingload()")
            Exit Sub
        End If

        Import = JsonConvert.DeserializeObject(Of eingangsliste)(Inhalt)

        Dim SelectQueryString As String
        ' Apostrophes are doubled so a name like Team's Cup stays a valid Select expression. If
        ' the name exists, _Import is appended once, so an existing Liga gives Liga_Import without
        ' checking whether that name is also taken.
        SelectQueryString = "EName = '" & Replace(Name, "'", "''") & "'"
        Dim Sonar() As DataRow
        Sonar = EListDTable.Select(SelectQueryString)
        If Sonar.Length <> 0 Then Name = Name & "_Import"

        ' The counters are module fields because DriverNew raises NewDriverCount from outside this
        ' method; they start at zero for each import.
        AllTeamCount = 0
        AllDriverCount = 0
        NewDriverCount = 0
        Dim ELID As Integer
        Dim RowsBefore As Integer
        Dim TeamAngelegt As Boolean
        If Form_ELVerwaltung.Chb_NurFahrer.Checked = False Then
            RowsBefore = EListDTable.Rows.Count
            ' The JSON TeamName field carries the list name, so it is replaced with the derived
            ' file name before the row is built.
            Import.TeamName = Name
            ELID = EListeErstellen(EListDTable, Import)
            ' EListeErstellen reports failure only through its message box, so an unchanged row
            ' count is how a failed insert is detected; the import then stops before any team or
            ' driver is written.
            If EListDTable.Rows.Count = RowsBefore Then Exit Sub
            ' The list row is written at once and the table reloaded, and the highest ID is taken
            ' as the new list's database ID, which every team row must reference.
            EListTA.Update(EListDTable)
            EListDTable.Clear()
            EListTA.Fill(EListDTable)
            ELID = EListDTable.Compute("Max(ID)", "")
        End If
        For pos = 0 To Import.entries.Count - 1 Step 1
            AllTeamCount = AllTeamCount + 1
            TeamAngelegt = False
            If Form_ELVerwaltung.Chb_NurFahrer.Checked = False Then
                RowsBefore = TeamDTable.Rows.Count
                ' TeamsNew likewise adds nothing when it fails, so the row count decides whether
                ' the team is saved and its drivers linked.
                TeamID = TeamsNew(ELID, pos, TeamDTable, Import)
                If TeamDTable.Rows.Count <> RowsBefore Then
                    TeamTA.Update(TeamDTable)
                    TeamDTable.Clear()
                    TeamTA.Fill(TeamDTable)
                    ' The new team's ID is taken as the highest team ID within this list.
                    TeamID = TeamDTable.Compute("Max(ID)", "ID_EntryList = '" & ELID & "'")
                    ' Only a team created in this pass gets memberships, so after a failed team
                    ' its drivers are still added to the driver table but not linked.
                    TeamAngelegt = True
                End If
            End If
            For fpos = 0 To Import.entries(pos).drivers.Count - 1 Step 1
                AllDriverCount = AllDriverCount + 1
                ' Runs in both modes and adds the driver only if its Steam ID is new, which
                ' includes drivers added earlier in this same import.
                DriverNew(pos, fpos, FahrerDTable, Import)
                If Form_ELVerwaltung.Chb_NurFahrer.Checked = False And TeamAngelegt = True Then
                    DriverTeamNew(TeamID, pos, fpos, TeamFahrerDTable, Import)
                End If
            Next
        Next

        ' The list and each team are written as soon as they are created, so child rows use their
        ' stored IDs. The remaining updates write drivers, then team memberships.
        EListTA.Update(EListDTable)
        TeamTA.Update(TeamDTable)
        DriverTA.Update(FahrerDTable)
        TeamFahrerTA.Update(TeamFahrerDTable)

        ' The summary shows the three counters for this run.
        MessageBox.Show(My.Resources.Resources_Lang.entrylistimport & vbLf &
                        "Teams:          " & AllTeamCount & vbLf &
                        My.Resources.Resources_Lang.driver & ":         " & AllDriverCount & vbLf &
                        My.Resources.Resources_Lang.drivernew & ":  " & NewDriverCount, "ACC ServerManager")
    End Sub

    ''' <summary>
    ''' Adds one entry list row built from the import object and returns the row's ID column value,
    ''' or 0 if anything throws; the row is added only if no exception occurs before Rows.Add.
    ''' Json_EListeLoad does not use the returned value and rereads the ID after saving.
    ''' </summary>
    Public Function EListeErstellen(ByVal EListDTable As DataTable, ByVal objEListe As eingangsliste) As Integer
        Dim LID As Integer
        Dim bForce As Boolean
        Dim heute As Date
        heute = Today
        Dim EBeschreibung As String
        Dim forcelist As Integer
        Try
            forcelist = objEListe.forceEntryList

            ' bForce is True only when forceEntryList is 1; every other value leaves it at its
            ' default False.
            If forcelist = 1 Then
                bForce = True
            ElseIf forcelist = 1 Then
                bForce = False

            End If
            ' The description is prefixed with Import and today's date, converted to text in the
            ' current culture.
            EBeschreibung = "Import " & heute & ": " & objEListe.Beschreibung
            Dim neuZeile As DataRow = EListDTable.NewRow
            neuZeile.Item("EName") = objEListe.TeamName
            neuZeile.Item("EBeschreibung") = EBeschreibung
            neuZeile.Item("ForceEL") = bForce
            EListDTable.Rows.Add(neuZeile)
            LID = neuZeile.Item("ID")
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorentrylistcreate & " - Function EListeErstellen", "ACC ServerManager")
        End Try
        Return LID
    End Function

    ''' <summary>
    ''' Adds one team row for entries(TeamPos) under list ELIstID and returns its ID column value,
    ''' or 0 if anything throws.
    ''' </summary>
    Public Function TeamsNew(ByVal ELIstID As Integer, ByVal TeamPos As Integer, ByVal TeamDT As DataTable, ByVal objEListe As eingangsliste) As Integer
        Dim TID As Integer
        Dim TCounter As Integer
        TCounter = TeamPos
        Dim neuTeam As DataRow = TeamDT.NewRow
        Try
            Dim Teamname As String
            Teamname = objEListe.entries(TCounter).TeamName
            ' In VB a String compared with Nothing is also equal when empty, so both a missing and
            ' an empty name become ImportTeam_ plus the position, for example ImportTeam_2 for the
            ' third entry.
            If Teamname = Nothing Then Teamname = "ImportTeam_" & TCounter
            neuTeam.Item("Teamname") = Teamname
            neuTeam.Item("Startnummer") = objEListe.entries(TCounter).raceNumber
            neuTeam.Item("ForcedCarmodel") = objEListe.entries(TCounter).forcedCarModel
            ' Each 1 in the JSON becomes True and any other number False, reversing the export
            ' mapping.
            If objEListe.entries(TCounter).overrideDriverInfo = 1 Then
                neuTeam.Item("OverrideDriver") = True
            Else
                neuTeam.Item("OverrideDriver") = False
            End If
            neuTeam.Item("CastomCar") = objEListe.entries(TCounter).customCar
            If objEListe.entries(TCounter).overrideCarModelForCustomCar = 1 Then
                neuTeam.Item("OverrideCar") = True
            Else
                neuTeam.Item("OverrideCar") = False
            End If
            If objEListe.entries(TCounter).isServerAdmin = 1 Then
                neuTeam.Item("OverrideAdmin") = True
            Else
                neuTeam.Item("OverrideAdmin") = False
            End If
            neuTeam.Item("GridPos") = objEListe.entries(TCounter).defaultGridPosition
            neuTeam.Item("BoP_Balast") = objEListe.entries(TCounter).ballastKg
            neuTeam.Item("BoP_Restrictor") = objEListe.entries(TCounter).restrictor
            ' Links the team to its owning entry list.
            neuTeam.Item("ID_EntryList") = ELIstID
            TeamDT.Rows.Add(neuTeam)
            TID = neuTeam.Item("ID")
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorteamcreate & " - Function NewTeam", "ACC ServerManager")
        End Try
        Return TID
    End Function

    ''' <summary>
    ''' Adds one team membership row linking TeamID to the Steam ID of the driver at position
    ''' DriverPos in that team's JSON array.
    ''' </summary>
    Public Sub DriverTeamNew(ByVal TeamID As Integer, ByVal TeamPos As Integer, ByVal DriverPos As Integer, ByVal TeamFahrerDTable As DataTable, ByVal objEListe As eingangsliste)
        Dim TCounter As Integer
        TCounter = TeamPos
        Dim DCounter As Integer
        DCounter = DriverPos
        Try
            Dim DriverTeam As DataRow = TeamFahrerDTable.NewRow
            DriverTeam.Item("ID_Team") = TeamID
            ' TPos is 1-based: the first driver in the JSON array, index 0, gets TPos 1, and the
            ' export sorts by this column.
            DriverTeam.Item("TPos") = DCounter + 1
            DriverTeam.Item("ID_Steam") = objEListe.entries(TCounter).drivers(DCounter).playerID
            DriverTeam.Item("ID_Kategorie") = objEListe.entries(TCounter).drivers(DCounter).driverCategory
            ' The cup is always stored as 0 here; the JSON cupCategory value is not written to the
            ' membership row.
            DriverTeam.Item("ID_Cup") = 0
            TeamFahrerDTable.Rows.Add(DriverTeam)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errordrivercreate & " - Function DriverTeamNew", "ACC ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Adds a driver row for the Steam ID at entries(TeamPos).drivers(DriverPos) unless one already
    ''' exists, and raises NewDriverCount for each row added. A driver already stored keeps its
    ''' stored names and nation; the JSON values are not applied to it.
    ''' </summary>
    Public Sub DriverNew(ByVal TeamPos As Integer, ByVal DriverPos As Integer, ByVal FahrerDTable As DataTable, ByVal objEListe As eingangsliste)
        Dim TCounter As Integer
        TCounter = TeamPos
        Dim DCounter As Integer
        DCounter = DriverPos
        Dim SteamID As String
        SteamID = objEListe.entries(TCounter).drivers(DCounter).playerID
        Try
            Dim SelectQueryString As String
            SelectQueryString = "SteamID = '" & SteamID & "'"
            Dim Teilfahrerliste() As DataRow
            ' FahrerDTable holds both the stored drivers and the rows added earlier in this
            ' import, so a driver listed in two teams is added once.
            Teilfahrerliste = FahrerDTable.Select(SelectQueryString)
            If Teilfahrerliste.Length = 0 Then
                Dim NeuDriver As DataRow = FahrerDTable.NewRow
                NeuDriver.Item("steamID") = SteamID
                NeuDriver.Item("kurz") = objEListe.entries(TCounter).drivers(DCounter).shortName
                NeuDriver.Item("Vorname") = objEListe.entries(TCounter).drivers(DCounter).firstName
                NeuDriver.Item("Nachname") = objEListe.entries(TCounter).drivers(DCounter).lastName
                NeuDriver.Item("Nation") = objEListe.entries(TCounter).drivers(DCounter).nationality
                FahrerDTable.Rows.Add(NeuDriver)
                NewDriverCount = NewDriverCount + 1
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errordrivercreate & " - Function DriverNew", "ACC ServerManager")
        End Try
    End Sub

    Sub DirListEList()
        'Pfad zum Import der Dateinamen
        Dim PfadListImport As String
        PfadListImport = GlobPfad & "\Eingangslisten"
        'Testen ob der Pfad zum Import der Datei/Ordner vorhanden ist.
        Dim DirListEListImport As New DirectoryInfo(PfadListImport)
        ' DirAction with "exist" returns 0 when the folder is missing, and then no files are
        ' listed.
        If DirAction(PfadListImport, "exist") = 0 Then

        Else
            DirListEListImport.GetFiles("*.*",
                                         SearchOption.TopDirectoryOnly)

        End If
    End Sub

    ''' <summary>
    ''' Returns how many team memberships across all teams use this Steam ID; 0 means the driver is
    ''' in no team. The whole membership table is loaded and filtered in memory.
    ''' </summary>
    Function FahrerImTeamVorhanden(ByVal SteamID As String) As Integer
        Dim MyTA As DSet_EListTableAdapters.DTeamFahrerTA
        MyTA = New DSet_EListTableAdapters.DTeamFahrerTA
        Dim Fahrer As DataTable
        Fahrer = New DSet_EList.DTeamFahrerDataTable
        MyTA.Fill(Fahrer)
        Dim SelectQueryString As String
        SelectQueryString = "ID_Steam = '" & SteamID & "'"
        Return Fahrer.Select(SelectQueryString).Length
    End Function

    ''' <summary>
    ''' Returns the number of membership rows for the team; 0 means it has no drivers.
    ''' </summary>
    Function TestTeamFahrerVorhanden(ByVal TeamID As Integer) As Integer
        Dim MyTA As DSet_EListTableAdapters.DTeamFahrerTA
        MyTA = New DSet_EListTableAdapters.DTeamFahrerTA
        Dim Fahrer As DataTable
        Fahrer = New DSet_EList.DTeamFahrerDataTable
        MyTA.Fill(Fahrer)
        Dim SelectQueryString As String
        SelectQueryString = "ID_Team = '" & TeamID & "'"
        Return Fahrer.Select(SelectQueryString).Length
    End Function

    ''' <summary>
    ''' Returns the number of teams that belong to the entry list.
    ''' </summary>
    Function TestTeamVorhanden(ByVal EListID As Integer) As Integer
        Dim MyTA As DSet_EListTableAdapters.DEntryTeamTA
        MyTA = New DSet_EListTableAdapters.DEntryTeamTA
        Dim Team As DataTable
        Team = New DSet_EList.DEntryTeamDataTable
        MyTA.Fill(Team)
        Dim SelectQueryString As String
        SelectQueryString = "ID_EntryList = '" & EListID & "'"
        Return Team.Select(SelectQueryString).Length
    End Function

    ''' <summary>
    ''' Returns how many stored drivers have this Steam ID, so 0 means unknown and 1 means already
    ''' stored.
    ''' </summary>
    Public Function TestSteamID(ByVal SteamID As String) As Integer
        Dim DriverTA As DSet_EListTableAdapters.DFahrerTA
        DriverTA = New DSet_EListTableAdapters.DFahrerTA
        Dim DriverDT As DataTable
        DriverDT = New DSet_EList.DFahrerDataTable
        DriverTA.Fill(DriverDT)
        Dim SelectQueryString As String
        SelectQueryString = "SteamID = '" & SteamID & "'"
        Dim Sonar() As DataRow
        Sonar = DriverDT.Select(SelectQueryString)
        Return Sonar.Length

    End Function

    ''' <summary>
    ''' Checks only the shape of a Steam ID string: 1 when it does not start with S, 2 when it
    ''' starts with S but is not exactly 18 characters, otherwise 0. For example S followed by 17
    ''' digits gives 0, S123 gives 2, and an empty string gives 1 because Left returns an empty
    ''' string.
    ''' </summary>
    Public Function Test2SteamID(ByVal SteamID As String) As Integer
        Dim Bedingung1 As String
        Dim PLength As Integer
        Dim Status As Integer
        Bedingung1 = Left(SteamID, 1)
        PLength = Len(SteamID)
        If Bedingung1 <> "S" Then
            Status = 1
        ElseIf PLength <> 18 Then
            Status = 2
        Else
            Status = 0
        End If
        Return Status
    End Function

    ''' <summary>
    ''' Loads a leaderboard result file into the LBoard table, replacing its previous contents, and
    ''' shows the file's server, track and session in Form_GridPos.
    ''' </summary>
    Sub LBoard(ByVal DateiName As String)
        Dim EListID As Integer
        EListID = Form_GridPos.comb_EntryList.SelectedValue
        Dim LeaderBoardObj As leaderboard
        LeaderBoardObj = New leaderboard

        Dim Axxx(,) As String = New String(7, 0) {}


        'Werte für das Einlesen der Localdatei anpassen
        Dim TestEncode As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim TestEncode2 As System.Text.Encoding = System.Text.Encoding.ASCII
        Dim TestEncode3 As System.Text.Encoding = System.Text.Encoding.UTF8

        'Namensteile
        Dim LBfad As String
        LBfad = DateiName

        Dim LBoardTA As DSet_EListTableAdapters.LBoardTA
        Dim ABF_LBoardTA As DSet_EListTableAdapters.ABF_LBoardTA
        Dim LBoardDT As DataTable
        LBoardDT = New DSet_EList.LBoardDataTable
        Dim ABF_LBoardDT As DataTable
        ABF_LBoardDT = New DSet_EList.ABF_LBoardDataTable

        Dim Anzahl As Integer
        Try
            ' The file is read as UTF-16 little-endian unless a byte order mark says otherwise.
            ' Anzahl is the last line index, so an empty leaderboard gives -1 and the loop below
            ' adds no rows.
            LeaderBoardObj = JsonConvert.DeserializeObject(Of leaderboard)(File.ReadAllText(LBfad, TestEncode))
            Anzahl = LeaderBoardObj.sessionResult.leaderBoardLines.Count - 1
            Axxx = New String(7, Anzahl) {}
        Catch ex As Exception
            ' A file that cannot be read or parsed stops here, before the stored leaderboard is
            ' deleted.
            MessageBox.Show(My.Resources.Resources_Lang.leaderboarderror, "ACC-ServerManager")
            Exit Sub
        End Try

        LBoardTA = New DSet_EListTableAdapters.LBoardTA
        ABF_LBoardTA = New DSet_EListTableAdapters.ABF_LBoardTA
        LBoardDT = New DSet_EList.LBoardDataTable
        ABF_LBoardDT = New DSet_EList.ABF_LBoardDataTable

        ' Deletes all stored leaderboard rows directly in the database before the new ones are
        ' written, so the table then holds only this file's result.
        LBoardTA.DeleteAll()

        Form_GridPos.Txt_Servername.Text = LeaderBoardObj.serverName
        Form_GridPos.Txt_Rennstrecke.Text = LeaderBoardObj.trackName
        Form_GridPos.Txt_Session.Text = LeaderBoardObj.sessionType
        For i = 0 To Anzahl Step 1

            Dim DriverRow As DataRow = LBoardDT.NewRow
            ' Platz is the 1-based position in the file's line order; the first line gets 1.
            DriverRow.Item("Platz") = i + 1
            DriverRow.Item("Zeit") = LeaderBoardObj.sessionResult.leaderBoardLines(i).timing.totalTime
            DriverRow.Item("SteamID") = LeaderBoardObj.sessionResult.leaderBoardLines(i).currentDriver.playerId

            LBoardDT.Rows.Add(DriverRow)

        Next
        ' Sends all added rows to the database in one update.
        LBoardTA.Update(LBoardDT)

    End Sub

    ''' <summary>
    ''' Elistenfunktion, Entry-List Settings anwenden, Parameter SERVERname und ELIstname
    ''' </summary>
    ''' <param name="SettingName"></param>
    ''' <param name="EntryListName">Eingangslistenname, wenn leer dann entry-list.json löschen</param>
    ''' <returns></returns>
    Public Function ElisteAnwendenAutostart(ByVal SettingName As String, ByVal EntryListName As String) As Boolean

        'Aktuell sind alle Laufzeitvariablen Vorfixiert.
        'Pfad zum Serversetting und Eingangsliste
        Dim PfadSetting As String
        ' Copies the named entry list from the Eingangslisten folder to cfg\entrylist.json of the
        ' given server setting, together with the car livery folder into cfg\cars, or removes both
        ' when the name is empty. It returns False when the source file is missing or removal
        ' throws, and takes the list name as a parameter where ElisteAnwenden reads the server
        ' form.
        PfadSetting = GlobSettingPfad & "\" & SettingName & "\" & "cfg"

        'Zieldateiname und Pfad sowie Dateiname aus der Combobox E-List
        Dim PfadEListZiel As String
        PfadEListZiel = PfadSetting & "\" & "entrylist.json"
        Dim PfadEListQuelle As String
        Dim EListDatei As String
        EListDatei = EntryListName
        PfadEListQuelle = GlobPfad & "\Eingangslisten" & "\" & EListDatei

        'Teammodell
        Dim CarLiveryOriginalSource As String
        CarLiveryOriginalSource = GlobCarLiverySettings
        Dim CarLiveryModelDestination As String
        CarLiveryModelDestination = PfadSetting & "\" & "cars"

        If EntryListName <> "" Then 'ListenName
            If EntryListName = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistnoadd & " " &
                       My.Resources.Resources_Lang.entrylistnochoice & vbLf &
                       My.Resources.Resources_Lang.entrylistchoice & vbLf &
                       My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")

                Return False

            End If
            ' FileAction with "exist" returns 0 for a missing source, which cancels without
            ' touching the setting.
            If FileAction(PfadEListQuelle, "exist") = 0 Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistnoadd & " " &
                       My.Resources.Resources_Lang.filenoexist & vbLf &
                       My.Resources.Resources_Lang.entrylistchoice & vbLf &
                       My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")
                Return False

            End If

            ' Both copies overwrite existing files at the target.
            My.Computer.FileSystem.CopyFile(PfadEListQuelle, PfadEListZiel, True)
            My.Computer.FileSystem.CopyDirectory(CarLiveryOriginalSource, CarLiveryModelDestination, True)
        Else 'Letzter elseif

            Try
                ' Clearing the list means deleting entrylist.json and the whole cars folder; an
                ' exception from either call returns False.
                FileAction(PfadEListZiel, "delete")
                DirAction(CarLiveryModelDestination, "delete")
            Catch ex As Exception
                MessageBox.Show(My.Resources.Resources_Lang.carfolderdeleteerror, "ACC-ServerManager")
                Return False
            End Try

        End If

        Return True
    End Function

    ''' <summary>
    ''' Elistenfunktion, Entry-List Settings anwenden
    ''' </summary>
    ''' <param name="SettingName"></param>
    ''' <returns></returns>
    Public Function ElisteAnwenden(ByVal SettingName As String) As Boolean

        'Aktuell sind alle Laufzeitvariablen Vorfixiert.
        'Pfad zum Serversetting und Eingangsliste
        Dim PfadSetting As String
        ' Same steps as ElisteAnwendenAutostart, driven by Form_Server: Chb_EListeaktiv chooses
        ' between copying and removing, and txt_Eingangsliste supplies the file name, which must
        ' not be empty.
        PfadSetting = GlobSettingPfad & "\" & SettingName & "\" & "cfg"

        'Zieldateiname und Pfad sowie Dateiname aus der Combobox E-List
        Dim PfadEListZiel As String
        PfadEListZiel = PfadSetting & "\" & "entrylist.json"
        Dim PfadEListQuelle As String
        Dim EListDatei As String
        EListDatei = Form_Server.txt_Eingangsliste.Text
        PfadEListQuelle = GlobPfad & "\Eingangslisten" & "\" & EListDatei

        'Teammodell
        Dim CarLiveryOriginalSource As String
        CarLiveryOriginalSource = GlobCarLiverySettings
        Dim CarLiveryModelDestination As String
        CarLiveryModelDestination = PfadSetting & "\" & "cars"

        If Form_Server.Chb_EListeaktiv.Checked = True Then 'Checkbox

            If Form_Server.txt_Eingangsliste.Text = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistnoadd & " " &
                       My.Resources.Resources_Lang.entrylistnochoice & vbLf &
                       My.Resources.Resources_Lang.entrylistchoice & vbLf &
                       My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")

                Return False

            End If
            If FileAction(PfadEListQuelle, "exist") = 0 Then
                MessageBox.Show(My.Resources.Resources_Lang.entrylistnoadd & " " &
                       My.Resources.Resources_Lang.filenoexist & vbLf &
                       My.Resources.Resources_Lang.entrylistchoice & vbLf &
                       My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")
                Return False

            End If

            ' An existing entrylist.json and existing files in cars are overwritten.
            My.Computer.FileSystem.CopyFile(PfadEListQuelle, PfadEListZiel, True)
            My.Computer.FileSystem.CopyDirectory(CarLiveryOriginalSource, CarLiveryModelDestination, True)

        Else

            Try
                FileAction(PfadEListZiel, "delete")
                DirAction(CarLiveryModelDestination, "delete")
            Catch ex As Exception
                MessageBox.Show(My.Resources.Resources_Lang.carfolderdeleteerror, "ACC-ServerManager")
                Return False
            End Try

        End If 'Checkbox
        Return True
    End Function

    ''' <summary>
    ''' Elistenfunktion, Settings Anwendenp
    ''' </summary>
    ''' <param name="SettingName"></param>
    ''' <returns></returns>
    Public Function BopAnwenden(ByVal SettingName As String) As Boolean

        'Aktuell sind alle Laufzeitvariablen Vorfixiert.
        'Pfad zum Serversetting und Eingangsliste
        Dim PfadSetting As String
        ' Copies the file named in txt_BoPListe from the Boplisten folder to cfg\bop.json when
        ' Chb_BoPAktiv is checked, returning False if no name is given or the file is missing.
        ' When unchecked, an existing bop.json is deleted; there is no cars folder to clear here.
        PfadSetting = GlobSettingPfad & "\" & SettingName & "\" & "cfg"

        'Dateiname und Pfad Summary
        Dim PfadBopZiel As String
        PfadBopZiel = PfadSetting & "\" & "bop.json"


        Dim PfadBopQuelle As String
        Dim BoPDatei As String
        BoPDatei = Form_Server.txt_BoPListe.Text
        PfadBopQuelle = GlobPfad & "\Boplisten" & "\" & BoPDatei

        If Form_Server.Chb_BoPAktiv.Checked = True Then 'Checkbox
            If Form_Server.txt_BoPListe.Text = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.boplistnoadd & " " &
                           My.Resources.Resources_Lang.boplistnochoice & vbLf &
                           My.Resources.Resources_Lang.boplistchoice & vbLf &
                           My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")

                Return False

            End If
            If FileAction(PfadBopQuelle, "exist") = 0 Then

                MessageBox.Show(My.Resources.Resources_Lang.boplistnoadd & " " &
                           My.Resources.Resources_Lang.filenoexist & vbLf &
                           My.Resources.Resources_Lang.boplistchoice & vbLf &
                           My.Resources.Resources_Lang.actioncancel, "ACC-ServerManager")
                Return False

            End If

            My.Computer.FileSystem.CopyFile(PfadBopQuelle, PfadBopZiel, True)

        ElseIf FileAction(PfadBopZiel, "exist") = 1 Then
            ' Deletion is attempted only when bop.json exists.
            FileAction(PfadBopZiel, "delete")
        End If 'Checkbox

        Return True
    End Function

    ''' <summary>
    ''' Deletes every team of the entry list together with each team's driver memberships; the entry
    ''' list row is not deleted here, and driver rows stay in the driver table.
    ''' </summary>
    Public Sub EListRekursivDelete(ByVal ELIstID As Integer)
        Dim EListTA As DSet_EListTableAdapters.DEntrylistTA
        EListTA = New DSet_EListTableAdapters.DEntrylistTA
        Dim TeamTA As DSet_EListTableAdapters.DEntryTeamTA
        TeamTA = New DSet_EListTableAdapters.DEntryTeamTA
        Dim TeamFahrerTA As DSet_EListTableAdapters.DTeamFahrerTA
        TeamFahrerTA = New DSet_EListTableAdapters.DTeamFahrerTA

        Dim EListDTable As DataTable
        EListDTable = New DSet_EList.DEntrylistDataTable
        Dim TeamDTable As DataTable
        TeamDTable = New DSet_EList.DEntryTeamDataTable
        Dim TeamFahrerDTable As DataTable
        TeamFahrerDTable = New DSet_EList.DTeamFahrerDataTable

        TeamTA.FillBy(TeamDTable, ELIstID)

        Dim TID As Integer
        For Each TeamRow As DataRow In TeamDTable.Rows
            Dim TName As String
            TName = TeamRow("Teamname")
            TID = TeamRow("ID")
            ' Each team's memberships are loaded, marked deleted and written before the team
            ' itself is marked, so membership rows leave the database before their team.
            TeamFahrerTA.FillByTeamID(TeamFahrerDTable, TID)
            For Each TeamFRow As DataRow In TeamFahrerDTable.Rows
                Dim FSteam As String
                FSteam = TeamFRow("ID_Steam")
                ' Delete on a row loaded unchanged only marks it Deleted and keeps it in Rows, so
                ' iterating Rows while deleting stays valid; the following Update sends the
                ' deletes.
                TeamFRow.Delete()
            Next
            TeamFahrerTA.Update(TeamFahrerDTable)
            TeamRow.Delete()
        Next
        ' All team deletions are written in one update after the loop.
        TeamTA.Update(TeamDTable)

    End Sub

    ''' <summary>
    ''' Deletes all driver memberships of one team; the team row and the driver rows remain.
    ''' </summary>
    Public Sub FahrerrekursivDelete(ByVal TeamID As Integer)
        Dim TeamFahrerTA As DSet_EListTableAdapters.DTeamFahrerTA
        TeamFahrerTA = New DSet_EListTableAdapters.DTeamFahrerTA
        Dim TeamFahrerDTable As DataTable
        TeamFahrerDTable = New DSet_EList.DTeamFahrerDataTable

        TeamFahrerTA.FillByTeamID(TeamFahrerDTable, TeamID)

        For Each TeamFRow As DataRow In TeamFahrerDTable.Rows
            Dim FSteam As String
            FSteam = TeamFRow("ID_Steam")
            TeamFRow.Delete()
        Next

        TeamFahrerTA.Update(TeamFahrerDTable)
    End Sub

End Module
End Namespace
