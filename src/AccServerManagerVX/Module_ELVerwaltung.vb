' Moves entry lists between the DSet_EList database tables and JSON files, and copies chosen
' entry-list, car-livery and BoP files into a server setting's cfg folder. Export loads the
' selected list, its teams and their drivers through table adapters into the eingangsliste object
' graph and serializes it. Import runs the other way: Json_EListeLoad adds rows to four in-memory
' tables through EListeErstellen, TeamsNew, DriverNew and DriverTeamNew, then writes them back
' with Update only at the end. The IDs returned for new list and team rows link the child rows
' before anything is saved, and the module counters carry the import totals across these helpers.
' Other members count rows for a key, delete a list's teams or a team's driver links child-first,
' load a leaderboard into the LBoard table, and adjust WinForms bindings for Mono.
Imports System.IO
Imports Newtonsoft.Json

Namespace AccServerManagerVX
Module Module_ELVerwaltung

    ''' <summary>
    ''' Import totals shown in the closing message of Json_EListeLoad; they are module-level so
    ''' DriverNew can add to NewDriverCount, and Json_EListeLoad resets all three to 0 before each
    ''' import.
    ''' </summary>
    Private AllTeamCount As Integer
    Private AllDriverCount As Integer
    Private NewDriverCount As Integer

    'Erstellen einer JSON-Datei aus der EList-Table (Die Inhalte der MDB) 
    '0.9.35 83 bis177 ölöreturn
    'Change 07.11.2021
    '2023-03-29 Neue Formen für Json-Strings
    Public Sub Json_EListeSave()
        Try
            Dim EListPfad As String      'Pfad zum Ordner Eingangslisten - JSON Löschen
            Dim EListName As String      'Name der Entrylist aus dem Txt vom Combo
            Dim NewEListID As String

            ' The combo's SelectedValue is the database ID of the list to export; it drives both
            ' the entry-list lookup and the team FillBy below.
            NewEListID = Form_ELVerwaltung.Comb_ELErstellen.SelectedValue

            ' An export folder, when set, takes precedence over the default Eingangslisten folder
            ' under GlobPfad; the file name comes from the same text box either way.
            If GlobPfadExport <> "" Then
                EListPfad = GlobPfadExport
                EListName = Form_ELVerwaltung.txt_NewEntryLIstName.Text
            Else
                EListPfad = GlobPfad & "\Eingangslisten"
                EListName = Form_ELVerwaltung.txt_NewEntryLIstName.Text
            End If

            Dim objeList As New Module_JSONKlassen.eingangsliste
            Dim objEichElistTA As New DSet_EListTableAdapters.DEntrylistTA
            Dim objEichTeamTA As New DSet_EListTableAdapters.DEntryTeamTA
            Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.ABF_ELFahrerTA

            Dim EListNewDTable As New DSet_EList.DEntrylistDataTable
            Dim TeamNewDTable As New DSet_EList.DEntryTeamDataTable
            Dim TeamFahrerDTable As New DSet_EList.ABF_ELFahrerDataTable


            EListNewDTable.Clear()
            TeamNewDTable.Clear()
            TeamFahrerDTable.Clear()

            ' Every entry list and every team-driver row is loaded, but teams only for the
            ' selected list, so the drivers are narrowed per team further down.
            objEichElistTA.Fill(EListNewDTable)
            objEichTeamTA.FillBy(TeamNewDTable, NewEListID)
            objEichTeamFahrerTA.Fill(TeamFahrerDTable)


            'Teamdaten als Array setzen und abspeichern
            objeList = New Module_JSONKlassen.eingangsliste
            Dim suchstring As String   '= NewEListID
            ' The ID is quoted inside the filter, e.g. ID 5 gives "ID = '5'"; DataTable.Select
            ' converts the literal to the column's type.
            suchstring = "ID = " & "'" & NewEListID & "'"
            Dim rowsArr() As DataRow = EListNewDTable.Select(suchstring)
            Dim ArrLenght As Integer
            ArrLenght = rowsArr.Length

            Dim forceEList As Boolean
            Dim forceEListStr As String    'HIer 1 setzen bei Activ und 0 bei not Aktiv von Int-Wert             
            ' Assumes exactly one matching list row; if none matches, rowsArr(0) throws and the
            ' Catch at the end shows the generic save error.
            forceEList = rowsArr(0)("ForceEL")

            If forceEList = True Then
                forceEListStr = 1
            ElseIf forceEList = False Then
                forceEListStr = 0
            End If

            Dim TeamName1 As String
            TeamName1 = Form_ELVerwaltung.txt_NewEntryLIstName.Text
            Dim Beschreibung As String
            ' A missing description is written as an empty string so the JSON never carries a null
            ' here.
            If IsDBNull(rowsArr(0)("EBeschreibung")) Or
                IsNothing(rowsArr(0)("EBeschreibung")) Then
                Beschreibung = ""
            Else
                Beschreibung = rowsArr(0)("EBeschreibung")
            End If

            objeList.TeamName = TeamName1
            objeList.Beschreibung = Beschreibung
            objeList.forceEntryList = CInt(forceEListStr)         'HIer 1 setzen bei Activ und 0 bei not Aktiv

            'Team Eintragen
            Dim i As Integer = 0
            ' Count - 1 is the upper bound for ReDim, so three teams give indices 0..2; with no
            ' teams the bound is -1 and entries becomes an empty array.
            Dim teamlenght As Integer = TeamNewDTable.Rows.Count - 1
            With objeList
                ReDim Preserve objeList.entries(teamlenght)
            End With
            ' Teams are written in the order of TeamNewDTable's rows, and i tracks the matching
            ' slot in entries.
            For Each row As System.Data.DataRow In TeamNewDTable.Rows
                Dim objEntry As New Module_JSONKlassen.Entry

                objEntry.TeamName = row.Item("Teamname")
                objEntry.raceNumber = row.Item("Startnummer")
                objEntry.forcedCarModel = row.Item("ForcedCarmodel")
                ' The Boolean override and admin columns are exported as 1/0 integers, the same
                ' encoding TeamsNew reads back on import.
                If row.Item("OverrideDriver") = True Then
                    objEntry.overrideDriverInfo = 1
                Else
                    objEntry.overrideDriverInfo = 0
                End If

                ' A DBNull custom car is exported as an empty string rather than copied into the
                ' string field.
                If IsNothing(row.Item("CastomCar")) Or
                IsDBNull(row.Item("CastomCar")) Then
                    objEntry.customCar = ""
                Else
                    objEntry.customCar = row.Item("CastomCar")
                End If

                If row.Item("OverrideCar") = True Then
                    objEntry.overrideCarModelForCustomCar = 1
                Else
                    objEntry.overrideCarModelForCustomCar = 0
                End If

                If row.Item("OverrideAdmin") = True Then
                    objEntry.isServerAdmin = 1
                Else
                    objEntry.isServerAdmin = 0
                End If

                objEntry.defaultGridPosition = row.Item("GridPos")
                objEntry.ballastKg = row.Item("BoP_Balast")
                objEntry.restrictor = row.Item("BoP_Restrictor")

                'Drivers
                Dim z As Integer = 0
                Dim selectstring As String
                Dim sortstring As String = "SteamID ASC"
                z = 0
                Dim RowTeamID As Integer = row("ID")
                selectstring = "ID_Team = " & "'" & RowTeamID &
                    "'"

                'hier
                sortstring = "TPos ASC"
                ' Selects only this team's drivers from the full team-driver table, ordered by
                ' TPos so the driver order in the JSON follows the stored positions; the later
                ' sort value replaces "SteamID ASC".
                Dim rowsArrDrive() As DataRow = TeamFahrerDTable.Select(selectstring, sortstring)
                ' Same sizing as for teams: a team with no drivers gets an empty drivers array.
                Dim Drivelenght As Integer = rowsArrDrive.Length - 1

                With objEntry
                    ReDim Preserve objEntry.drivers(Drivelenght)
                End With

                'Fahrer eintragen
                Dim x As Integer = 0
                Dim objDriver As Module_JSONKlassen.Driver

                'Fahrer eintragen
                For x = 0 To rowsArrDrive.Length - 1
                    objDriver = New Module_JSONKlassen.Driver

                    objDriver.playerID = rowsArrDrive(x)("steamID")
                    objDriver.firstName = rowsArrDrive(x)("Vorname")
                    objDriver.lastName = rowsArrDrive(x)("Nachname")
                    objDriver.shortName = rowsArrDrive(x)("Kurz")
                    objDriver.driverCategory = rowsArrDrive(x)("ID_Kategorie")
                    objDriver.cupCategory = rowsArrDrive(x)("ID_Cup")
                    objDriver.nationality = rowsArrDrive(x)("Nation")
                    ' z and x advance together, so the driver slot always equals the loop index.
                    objEntry.drivers(z) = objDriver
                    z = z + 1
                Next

                Console.WriteLine("Team: {0}", row.Item("Teamname"))

                objeList.entries(i) = objEntry
                i = i + 1

            Next

            Console.WriteLine(New String("-", 40))

            Dim eingangsString As String
            eingangsString = EListPfad & "\" & EListName & ".json"
            Dim json As String

            ' The whole object graph is serialized in one call with indentation.
            json = JsonConvert.SerializeObject(objeList, Formatting.Indented)

            'Daten in Datei schreiben
            If FileAction(eingangsString, "exist") = 1 Then
                Dim result As DialogResult = MessageBox.Show($"{My.Resources.Resources_Lang.entrylistexist}", "ACC ServerManager", MessageBoxButtons.YesNo)
                If result = DialogResult.No Then
                    Exit Sub
                ElseIf result = DialogResult.Yes Then
                End If
            End If

            ' The file is written only after the overwrite question, so a cancelled save leaves
            ' nothing on disk.
            WriteJsonUTF16(eingangsString, json)
            MessageBox.Show($"{My.Resources.Resources_Lang.entrylistcreate}", "ACC ServerManager")
        Catch ex As Exception
            MessageBox.Show($"Fehler beim speichern der Entrylist - Function Json_EListeSave", "ACC ServerManager")
        End Try
    End Sub

    'Import der Entrylist (Json) und Eintragen in die Entry-Tables der MDB  0.9.22  106
    'Change 15.09.2021 Fehler bei Passwort gefunden
    'Wenn assistable nicht in EinlaufTeam vorhanden ist den Button für den Abbruch raus.
    Public Sub Json_EListeLoad(ElistImportPfad As String)

        Dim ElistImport As New Module_JSONKlassen.eingangsliste
        ' The file name without extension becomes the new list's EName, e.g. "C:\x\Cup.json" gives
        ' "Cup".
        Dim NewEListName As String = Path.GetFileNameWithoutExtension(ElistImportPfad)
        Dim JsonStr As String
        Dim CountTeam As Integer             'Allgemeine Zähler, welche als Lokale Variable benötigt werden
        Dim CountDriver As Integer
        Dim CountTeamFahrer As Integer
        Dim NewTeamId As Integer    'Layout 32-Bit Nummer mit Vorzeichen: -2 147 483 648 bis 2 147 483 647 Datentyp Int64

        'Database Objekte
        Dim objEichElistTA As New DSet_EListTableAdapters.DEntrylistTA
        Dim objEichTeamTA As New DSet_EListTableAdapters.DEntryTeamTA
        Dim objEichFahrerTA As New DSet_EListTableAdapters.DFahrerTA
        Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA

        Dim EListNewDTable As DataTable = New DSet_EList.DEntrylistDataTable
        Dim TeamNewDTable As DataTable = New DSet_EList.DEntryTeamDataTable
        Dim FahrerDTable As DataTable
        Dim TeamFahrerDTable As DataTable = New DSet_EList.DTeamFahrerDataTable
        FahrerDTable = New DSet_EList.DFahrerDataTable

        'Datenbank einlesen
        objEichElistTA.Fill(CType(EListNewDTable, DSet_EList.DEntrylistDataTable))
        objEichTeamTA.Fill(CType(TeamNewDTable, DSet_EList.DEntryTeamDataTable))
        objEichFahrerTA.Fill(CType(FahrerDTable, DSet_EList.DFahrerDataTable))
        objEichTeamFahrerTA.Fill(CType(TeamFahrerDTable, DSet_EList.DTeamFahrerDataTable))

        'Eistenliste Json-File einlesen
        JsonStr = ReadJson(ElistImportPfad)
        ' ReadJson signals an unreadable file with the string "Fail"; the import stops before any
        ' table is changed.
        If JsonStr = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: settings.json", "Prozedur jsonsettingload()")
            Exit Sub
        End If

        ElistImport = JsonConvert.DeserializeObject(Of Module_JSONKlassen.eingangsliste)(JsonStr)

        'Prüfen ob der EName schon vorhanden ist
        Dim controlrowsArr() As DataRow
        Dim controlselectstring As String
        ' Single quotes in the file name are doubled so the Select filter stays valid, e.g.
        ' O'Brien becomes 'O''Brien'.
        controlselectstring = "EName = " & "'" & Replace(NewEListName, "'", "''") & "'"
        controlrowsArr = EListNewDTable.Select(controlselectstring)
        If controlrowsArr.Length = 0 Then
        Else
            ' On a name clash the suffix is added once, e.g. "Cup" becomes "Cup_Import".
            NewEListName = NewEListName & "_Import"
        End If

        'Anzeigevariable auf 0 setzen
        AllTeamCount = 0
        AllDriverCount = 0
        NewDriverCount = 0
        'Entrylist erstellen
        Dim NewEListId As Integer
        ' With Chb_NurFahrer checked only the driver master table is filled: no entry list, teams
        ' or team-driver links are created.
        If Form_ELVerwaltung.Chb_NurFahrer.Checked = False Then
            ' The list name is passed through the TeamName field of the deserialized object, which
            ' EListeErstellen writes to EName.
            ElistImport.TeamName = NewEListName
            NewEListId = EListeErstellen(EListNewDTable, ElistImport)
            ' EListeErstellen returns 0 when it failed (a Function that exits through its Catch
            ' returns the Integer default), so the import stops before any Update.
            If NewEListId = 0 Then
                Exit Sub
            End If
        End If

        'Jetzt die Teamliste einlesen und die Fahrer übergeben
        For CountTeam = 0 To ElistImport.entries.Count - 1
            ' Teams are counted for every JSON entry, even when only drivers are imported.
            AllTeamCount = AllTeamCount + 1
            If Form_ELVerwaltung.Chb_NurFahrer.Checked = False Then
                ' NewTeamId is 0 if TeamsNew failed; that value suppresses the team-driver link
                ' for this team's drivers below.
                NewTeamId = TeamsNew(NewEListId, CountTeam, TeamNewDTable, ElistImport)
            End If

            For CountDriver = 0 To ElistImport.entries(CountTeam).drivers.Count - 1
                AllDriverCount = AllDriverCount + 1
                ' Every driver goes to the driver master table first, deduplicated by SteamID; the
                ' link row is added only when a team row exists.
                DriverNew(CountTeam, CountDriver, FahrerDTable, ElistImport)
                If Form_ELVerwaltung.Chb_NurFahrer.Checked = False AndAlso NewTeamId <> 0 Then
                    DriverTeamNew(NewTeamId, CountTeam, CountDriver, TeamFahrerDTable, ElistImport)
                End If
            Next
        Next

        'Daten aktualisieren
        objEichElistTA.Update(CType(EListNewDTable, DSet_EList.DEntrylistDataTable))
        objEichTeamTA.Update(CType(TeamNewDTable, DSet_EList.DEntryTeamDataTable))
        objEichFahrerTA.Update(CType(FahrerDTable, DSet_EList.DFahrerDataTable))
        objEichTeamFahrerTA.Update(CType(TeamFahrerDTable, DSet_EList.DTeamFahrerDataTable))

        ' AllDriverCount counts every driver in the file; NewDriverCount counts only those
        ' DriverNew actually added.
        MessageBox.Show($"{My.Resources.Resources_Lang.entrylistimport}" & vbLf &
        $"Teams:          " & AllTeamCount & vbLf &
        $"{My.Resources.Resources_Lang.driver}:         " & AllDriverCount & vbLf &
        $"{My.Resources.Resources_Lang.drivernew}:  " & NewDriverCount, "ACC ServerManager")

    End Sub

    'Handling für Dateien, überschreiben, kopieren, verschieben usw.

    'H#ndling für die Entrylist -Change 20.10.2023 Neuem Eintrag korrigiert 0.3.0.1
    Public Function EListeErstellen(ByVal EListDTable As DataTable, ByVal objEListe As Module_JSONKlassen.eingangsliste) As Integer
        Try
            Dim dblEntry As Integer
            Dim forceEntrylist As Boolean
            Dim forceInt As Integer
            Dim TodayDate As Date
            Dim BeschreibungInfo As String
            Dim newEListRow As DataRow

            TodayDate = Today
            ' forceEntryList is 1 for active; when it is 1, the Boolean stays True, and for any
            ' other value it keeps its default False.
            forceInt = objEListe.forceEntryList

            'forceEntryList übersetzen von int nach boolean
            If forceInt = 1 Then
                forceEntrylist = True
            ElseIf forceInt = 1 Then
                forceEntrylist = False
            End If

            ' The description is prefixed with the import date, e.g. "Import <date>: " followed by
            ' the original text.
            BeschreibungInfo = $"Import {TodayDate}: {objEListe.Beschreibung}"

            newEListRow = EListDTable.NewRow()
            newEListRow("EName") = objEListe.TeamName
            newEListRow("EBeschreibung") = BeschreibungInfo
            newEListRow("ForceEL") = forceEntrylist
            EListDTable.Rows.Add(newEListRow)
            ' The ID is read right after Rows.Add, so it is the value the DataTable holds for the
            ' new row before any database Update; teams are linked to it through ID_EntryList.
            dblEntry = newEListRow("ID")

            Return dblEntry
        Catch ex As Exception
            ' After this message the function returns 0, which Json_EListeLoad treats as failure.
            MessageBox.Show($"{My.Resources.Resources_Lang.errorentrylistcreate} - Function EListeErstellen", "ACC ServerManager")
        End Try
    End Function

    'Teams in die Table EntryTeam eintragen
    Public Function TeamsNew(ByVal ELIstID As Integer,
                             ByVal TeamPos As Integer,
                             ByVal TeamDT As DataTable,
                             ByVal objEListe As Module_JSONKlassen.eingangsliste) As Integer
        'Return dblTeamId = NewTeamId Hier eine Rückgabe vom Typ Integer an die Funktion geben
        Dim dblID As Integer
        ' TeamPos is the index into objEListe.entries, so each call handles exactly one JSON
        ' entry.
        Dim myCounter As Integer = TeamPos
        Dim newTeamRow As DataRow
        newTeamRow = TeamDT.NewRow

        Try
            'Übergabe in die Table
            Dim TeamName1 As String
            TeamName1 = objEListe.entries(myCounter).TeamName
            ' A team without a name gets "ImportTeam_" plus its index, e.g. the third unnamed
            ' entry becomes ImportTeam_2.
            If TeamName1 = Nothing Then
                TeamName1 = "ImportTeam_" & myCounter
            End If
            newTeamRow("Teamname") = TeamName1
            newTeamRow("Startnummer") = objEListe.entries(myCounter).raceNumber
            newTeamRow("ForcedCarmodel") = objEListe.entries(myCounter).forcedCarModel

            ' The JSON's 1/0 flags are stored as Booleans; any value other than 1 becomes False.
            If objEListe.entries(myCounter).overrideDriverInfo = 1 Then
                newTeamRow("OverrideDriver") = True
            Else newTeamRow("OverrideDriver") = False
            End If

            newTeamRow("CastomCar") = objEListe.entries(myCounter).customCar

            If objEListe.entries(myCounter).overrideCarModelForCustomCar = 1 Then
                newTeamRow("OverrideCar") = True
            Else
                newTeamRow("OverrideCar") = False
            End If

            If objEListe.entries(myCounter).isServerAdmin = 1 Then
                newTeamRow("OverrideAdmin") = True
            Else
                newTeamRow("OverrideAdmin") = False
            End If

            newTeamRow("GridPos") = objEListe.entries(myCounter).defaultGridPosition
            newTeamRow("BoP_Balast") = objEListe.entries(myCounter).ballastKg
            newTeamRow("BoP_Restrictor") = objEListe.entries(myCounter).restrictor
            ' Links the team to the list row created by EListeErstellen in the same import.
            newTeamRow("ID_EntryList") = ELIstID
            TeamDT.Rows.Add(newTeamRow)
            ' As in EListeErstellen, the ID available after Rows.Add is returned so DriverTeamNew
            ' can use it as ID_Team before saving.
            dblID = newTeamRow("ID")
            Return dblID
        Catch ex As Exception
            ' On failure the function returns 0, and Json_EListeLoad then adds no team-driver
            ' links for this team.
            MessageBox.Show($"{My.Resources.Resources_Lang.errorteamcreate} - Function NewTeam", "ACC ServerManager")
        End Try
    End Function

    'Handling TeamFahrer  09.03.2022 0.9.36 mit add.     197 141 147
    Public Sub DriverTeamNew(ByVal TeamID As Integer,
                             ByVal TeamPos As Integer,
                             ByVal DriverPos As Integer,
                             ByVal TeamFahrerDTable As DataTable,
                             ByVal objEListe As Module_JSONKlassen.eingangsliste)
        'Fahrer einfügen in die Tabelle
        Dim myTCounter = TeamPos
        ' TeamPos and DriverPos address one driver in the deserialized list; TeamID is the
        ' in-memory ID of that team's new row.
        Dim myDCounter = DriverPos
        Try
            Dim newDriverRow As DataRow
            newDriverRow = TeamFahrerDTable.NewRow
            newDriverRow("ID_Team") = TeamID
            ' Positions are 1-based, e.g. the first driver of a team gets TPos 1; export sorts on
            ' this column.
            newDriverRow("TPos") = myDCounter + 1
            newDriverRow("ID_Steam") = objEListe.entries(myTCounter).drivers(myDCounter).playerID
            newDriverRow("ID_Kategorie") = objEListe.entries(myTCounter).drivers(myDCounter).driverCategory
            ' The cup column of the link row is always 0; the cupCategory from the JSON is not
            ' stored here.
            newDriverRow("ID_Cup") = 0
            TeamFahrerDTable.Rows.Add(newDriverRow)
        Catch ex As Exception
            MessageBox.Show($"{My.Resources.Resources_Lang.errordrivercreate} - Function DriverTeamNew", "ACC ServerManager")
        End Try
    End Sub

    'Neu 20210705
    'Fahrer Eintragen
    Public Sub DriverNew(ByVal TeamPos As Integer,
                         ByVal DriverPos As Integer,
                         ByVal FahrerDTable As DataTable,
                         ByVal objEListe As Module_JSONKlassen.eingangsliste)

        Dim myTCounter = TeamPos
        Dim myDCounter = DriverPos
        Dim SteamID As String

        ' Read outside the Try, so a missing entry or driver index raises to the caller instead of
        ' showing the message below.
        SteamID = objEListe.entries(myTCounter).drivers(myDCounter).playerID

        Try
            'Test ob der Driver vorhanden ist.
            Dim suchstring As String   '= NewEListID
            suchstring = "SteamID = " & "'" & SteamID & "'"
            ' FahrerDTable holds the database rows plus rows added earlier in this import, so a
            ' driver listed twice in the file is added only once and existing drivers are not
            ' changed.
            Dim rowsArr() As DataRow = FahrerDTable.Select(suchstring)
            If rowsArr.Length = 0 Then
                Dim newFahrerRow As DataRow
                newFahrerRow = FahrerDTable.NewRow
                newFahrerRow("steamID") = SteamID
                newFahrerRow("kurz") = objEListe.entries(myTCounter).drivers(myDCounter).shortName
                newFahrerRow("Vorname") = objEListe.entries(myTCounter).drivers(myDCounter).firstName
                newFahrerRow("Nachname") = objEListe.entries(myTCounter).drivers(myDCounter).lastName
                newFahrerRow("Nation") = objEListe.entries(myTCounter).drivers(myDCounter).nationality
                FahrerDTable.Rows.Add(newFahrerRow)
                ' Counts only new drivers, for the summary in Json_EListeLoad.
                NewDriverCount = NewDriverCount + 1
            End If
        Catch ex As Exception
            MessageBox.Show($"{My.Resources.Resources_Lang.errordrivercreate} - Function DriverNew", "ACC ServerManager")
        End Try
    End Sub

    'Listen verwalten, bearbeiten usw.

    'Ausgabe der Datei eines Pfades
    Public Sub DirListEList()
        Dim EListPfad As String
        EListPfad = GlobPfad & "\Eingangslisten"
        ' Nonzero from DirAction means the folder exists; only then are its top-level files
        ' listed.
        If DirAction(EListPfad, "exist") <> 0 Then
            Dim dInfo As DirectoryInfo = New DirectoryInfo(EListPfad)
            Dim fileNames = dInfo.GetFiles("*.*", SearchOption.TopDirectoryOnly)
        End If
    End Sub

    'Vorhandene Fahrer im Team verwalten
    Public Function FahrerImTeamVorhanden(ByVal SteamID As String) As Integer
        'Eintrag in die TeamFahrer-Tabelle
        Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA
        Dim TeamFahrerDTable As DataTable
        TeamFahrerDTable = New DSet_EList.DTeamFahrerDataTable
        ' Each of these count helpers loads the whole table and filters in memory; the result is
        ' the number of matching rows, so 0 means none.
        objEichTeamFahrerTA.Fill(CType(TeamFahrerDTable, DSet_EList.DTeamFahrerDataTable))
        Dim suchstring As String
        ' Counts how many team-driver links use this SteamID across all teams and lists.
        suchstring = "ID_Steam = " & "'" & SteamID & "'"
        Dim rowsArr() As DataRow = TeamFahrerDTable.Select(suchstring)
        Return rowsArr.Length
    End Function

    'Testen ob alle Fahrer eines Teams im TeamFahrer vorhanden sind ändern in ob das Team hat Fahrer.
    Public Function TestTeamFahrerVorhanden(ByVal TeamID As Integer) As Integer
        Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA
        Dim TeamFahrerDTable As DataTable
        TeamFahrerDTable = New DSet_EList.DTeamFahrerDataTable
        objEichTeamFahrerTA.Fill(CType(TeamFahrerDTable, DSet_EList.DTeamFahrerDataTable))
        Dim suchstring As String
        ' Returns the number of driver links of one team, e.g. 0 for a team without drivers.
        suchstring = "ID_Team = " & "'" & TeamID & "'"
        Dim rowsArr() As DataRow = TeamFahrerDTable.Select(suchstring)
        Return rowsArr.Length

    End Function

    'Testen ob beim laden der EntryList die gewählte auch ein Team enthält.
    Public Function TestTeamVorhanden(ByVal EListID As Integer) As Integer
        Dim objEichTeamTA As New DSet_EListTableAdapters.DEntryTeamTA
        Dim TeamDTable As DataTable
        TeamDTable = New DSet_EList.DEntryTeamDataTable
        objEichTeamTA.Fill(CType(TeamDTable, DSet_EList.DEntryTeamDataTable))

        Dim suchstring As String
        ' Returns how many teams belong to the given entry list.
        suchstring = "ID_EntryList = " & "'" & EListID & "'"
        Dim rowsArr() As DataRow = TeamDTable.Select(suchstring)
        Return rowsArr.Length
    End Function

    'Prüfen auf einen vorhandenen Fahrer
    Public Function TestSteamID(ByVal SteamID As String) As Integer
        Dim objEichFahrerTA As New DSet_EListTableAdapters.DFahrerTA
        Dim FahrerDTable As DataTable
        FahrerDTable = New DSet_EList.DFahrerDataTable
        objEichFahrerTA.Fill(CType(FahrerDTable, DSet_EList.DFahrerDataTable))

        Dim suchstring As String
        ' Returns how many driver master rows have this SteamID; a result above 0 means the driver
        ' already exists.
        suchstring = "SteamID = " & "'" & SteamID & "'"
        Dim rowsArr() As DataRow = FahrerDTable.Select(suchstring)
        Return rowsArr.Length
    End Function

    'Tests für die Eingabe 2022-08-16 Protection Online https://www.protection-online.de/security-und-safety/vpn-protokolle/content/31/3/anonymisierte-uebertragung-sensible-daten-tls-verschluesselung-sicher-nutzen/
    'TestS Start 0.9.27 146 weniger -5
    'https://www.geeksforgeeks.org/how-to-call-a-method-with-two-input-parameters-in-vb-net/
    'Änderung 09.05.2022 ValueTyep eingesetzt

    Public Function Test2SteamID(SteamID As String) As (String, Integer, Integer)
        'Fehlerklasse !
        Dim testv1 As Integer

        ' Prefixes a missing leading "S" and reports that in the second tuple value, e.g. "123"
        ' returns ("S123", 1, 1).
        If Left(SteamID, 1) <> "S" Then
            SteamID = $"S{SteamID}"
            testv1 = 1   'Kleine Änderung erfolgt
        Else
            testv1 = 0   'Keine Änderung erfolgt
        End If

        Dim testv2 As Integer
        ' The length check runs on the possibly prefixed value, so the added "S" counts toward the
        ' 18 characters.
        If Len(SteamID) < 18 Then
            testv2 = 1    '1 bei falscher Länge
        Else
            testv2 = 0     '0 bei richtiger Länge
        End If

        ' Returns the adjusted ID, 1 if it was changed and 1 if it is shorter than 18 characters,
        ' otherwise 0 in each flag.
        Return (SteamID, testv1, testv2)
    End Function

    'Eintragen der Startpositionen und Fahrzeiten in die Tabelle - 207 219 204
    Public Sub LBoard(DateiName As String)
        Dim TeamID As Integer = Form_GridPos.comb_EntryList.SelectedValue
        Dim objLeaderboard As New Module_JSONKlassen.leaderboard
        'Die jetzt zu verwendenden Arrays: LBoard, ablf-daten
        Dim PosLBArray(7, 0) As String ' 0= Platz 1= Zeit 2= Steam 3= Vorname 4= Nachname 5= Kurz 6= Kategorie (Pro) 7=Nation (DE)
        Dim Row As Integer   'Anzahl der Zeilen

        'Variablen zum auslesen
        Dim LBFileName As String
        Dim LBRows As Integer          'Spielerzahl, an welcher Stelle es die anzahl der fahrer im ergebnis enthält

        ' The results file is read as Encoding.Unicode, i.e. UTF-16 little-endian.
        Dim encoding = System.Text.Encoding.Unicode
        Dim asciiText = System.Text.Encoding.ASCII
        Dim unicodeText = System.Text.Encoding.UTF8

        LBFileName = DateiName

        ' If reading or parsing fails, the method exits before DeleteAll, so the existing LBoard
        ' rows stay as they were.
        Try
            'Json einlesen
            objLeaderboard = JsonConvert.DeserializeObject(Of Module_JSONKlassen.leaderboard)(File.ReadAllText(LBFileName, encoding))
            'Die Anzahl der Spieler
            LBRows = objLeaderboard.sessionResult.leaderBoardLines.Count - 1
            PosLBArray = New String(7, LBRows) {}
        Catch ex As Exception
            MessageBox.Show($"{My.Resources.Resources_Lang.leaderboarderror}", "ACC-ServerManager")
            Exit Sub
        End Try

        'Datenbank und Tables holen
        Dim objEichLBTA As New DSet_EListTableAdapters.LBoardTA
        Dim objEichABFLBTA As New DSet_EListTableAdapters.ABF_LBoardTA
        Dim LBDTable As DataTable = New DSet_EList.LBoardDataTable
        Dim ABFLBDTable As DataTable = New DSet_EList.ABF_LBoardDataTable

        'Datenbank einlesen und schreiben
        objEichLBTA.DeleteAll()

        'Übernehmen der MetaDaten
        Form_GridPos.Txt_Servername.Text = objLeaderboard.serverName
        Form_GridPos.Txt_Rennstrecke.Text = objLeaderboard.trackName
        Form_GridPos.Txt_Session.Text = objLeaderboard.sessionType

        'Datenaufbau der Result.json- Datei
        'https://www.geeksforgeeks.org/how-to-call-a-method-with-two-input-parameters-in-vb-net/
        'https://www.tutorialspoint.com/vb.net/vb.net_functions.htm
        'https://www.vb-paradise.de/index.php/Thread/17200-Einheiten-vergleichen/

        For row = 0 To LBRows
            Dim newrow2 As DataRow
            newrow2 = LBDTable.NewRow
            newrow2("Platz") = row + 1
            newrow2("Zeit") = objLeaderboard.sessionResult.leaderBoardLines(row).timing.totalTime
            newrow2("SteamID") = objLeaderboard.sessionResult.leaderBoardLines(row).currentDriver.playerId
            LBDTable.Rows.Add(newrow2)
        Next

        ' One Update inserts all collected rows after DeleteAll has cleared the table.
        objEichLBTA.Update(LBDTable)

    End Sub

    ''' <summary>
    ''' Same copying as ElisteAnwenden, but an empty EntryListName alone selects the removal branch
    ''' instead of a separate flag.
    ''' </summary>
    Public Function ElisteAnwendenAutostart(SettingName As String, EntryListName As String) As Boolean
        Dim SettingPfad As String = GlobSettingPfad & "\" & SettingName & "\cfg"
        Dim DestElist As String
        Dim SorceElist As String
        Dim SorceCarLivery As String
        Dim DestCarLivery As String

        DestElist = SettingPfad & "\" & "entrylist.json"
        SorceElist = GlobPfad & "\Eingangslisten" & "\" & EntryListName
        SorceCarLivery = GlobCarLiverySettings
        DestCarLivery = SettingPfad & "\" & "cars"

        ' A non-empty name copies the list from Eingangslisten to the setting's entrylist.json and
        ' the livery folder to cfg\cars, overwriting both; copy errors are not caught here and
        ' raise to the caller.
        If EntryListName <> "" Then
            'Testen ob die Eingangsliste vorhanden ist
            If EntryListName = "" Then
                MessageBox.Show($"{My.Resources.Resources_Lang.entrylistnoadd} {My.Resources.Resources_Lang.entrylistnochoice}{vbLf}{My.Resources.Resources_Lang.entrylistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            If FileAction(SorceElist, "exist") = 0 Then
                MessageBox.Show($"{My.Resources.Resources_Lang.entrylistnoadd} {My.Resources.Resources_Lang.filenoexist}{vbLf}{My.Resources.Resources_Lang.entrylistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            My.Computer.FileSystem.CopyFile(SorceElist, DestElist, True)
            My.Computer.FileSystem.CopyDirectory(SorceCarLivery, DestCarLivery, True)
        Else
            ' Without a list the setting's entrylist.json and cars folder are deleted; a failure
            ' shows a message and returns False.
            Try
                FileAction(DestElist, "delete")
                DirAction(DestCarLivery, "delete")
            Catch ex As Exception
                MessageBox.Show($"{My.Resources.Resources_Lang.carfolderdeleteerror}", "ACC-ServerManager")
                Return False
            End Try
        End If
        Return True
    End Function


    ''' <summary>
    ''' EAktiv decides between installing the named list with the livery folder and removing both
    ''' from the setting's cfg folder; True means the step finished, False means it was cancelled
    ''' with a message.
    ''' </summary>
    Public Function ElisteAnwenden(SettingName As String, EntryListName As String, EAktiv As Boolean) As Boolean
        Dim SettingPfad As String = GlobSettingPfad & "\" & SettingName & "\cfg"
        Dim DestElist As String
        Dim SorceElist As String
        Dim SorceCarLivery As String
        Dim DestCarLivery As String

        DestElist = SettingPfad & "\" & "entrylist.json"
        SorceElist = GlobPfad & "\Eingangslisten" & "\" & EntryListName
        SorceCarLivery = GlobCarLiverySettings
        DestCarLivery = SettingPfad & "\" & "cars"

        If EAktiv = True Then
            ' An empty name or a missing source file cancels with a message before anything is
            ' copied.
            If EntryListName = "" Then
                MessageBox.Show($"{My.Resources.Resources_Lang.entrylistnoadd} {My.Resources.Resources_Lang.entrylistnochoice}{vbLf}{My.Resources.Resources_Lang.entrylistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            If FileAction(SorceElist, "exist") = 0 Then
                MessageBox.Show($"{My.Resources.Resources_Lang.entrylistnoadd} {My.Resources.Resources_Lang.filenoexist}{vbLf}{My.Resources.Resources_Lang.entrylistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            My.Computer.FileSystem.CopyFile(SorceElist, DestElist, True)
            My.Computer.FileSystem.CopyDirectory(SorceCarLivery, DestCarLivery, True)
        Else
            Try
                FileAction(DestElist, "delete")
                DirAction(DestCarLivery, "delete")
            Catch ex As Exception
                MessageBox.Show($"{My.Resources.Resources_Lang.carfolderdeleteerror}", "ACC-ServerManager")
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Works like ElisteAnwenden for bop.json from Boplisten, without a livery folder; when
    ''' inactive, the file is deleted only if it exists.
    ''' </summary>
    Public Function BopAnwenden(SettingName As String, BopListName As String, BAktiv As Boolean) As Boolean
        Dim SettingPfad As String = GlobSettingPfad & "\" & SettingName & "\cfg"
        Dim DestBop As String
        Dim SorceBop As String

        DestBop = SettingPfad & "\" & "bop.json"
        SorceBop = GlobPfad & "\Boplisten" & "\" & BopListName

        If BAktiv = True Then
            'Testen ob die Eingangsliste vorhanden ist
            If BopListName = "" Then
                MessageBox.Show($"{My.Resources.Resources_Lang.boplistnoadd} {My.Resources.Resources_Lang.boplistnochoice}{vbLf}{My.Resources.Resources_Lang.boplistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            If FileAction(SorceBop, "exist") = 0 Then
                MessageBox.Show($"{My.Resources.Resources_Lang.boplistnoadd} {My.Resources.Resources_Lang.filenoexist}{vbLf}{My.Resources.Resources_Lang.boplistchoice}{vbLf}{My.Resources.Resources_Lang.actioncancel}", "ACC-ServerManager")
                Return False
            End If
            My.Computer.FileSystem.CopyFile(SorceBop, DestBop, True)
        Else
            If FileAction(DestBop, "exist") = 1 Then
                FileAction(DestBop, "delete")
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Removes all teams of one entry list and, before each team, all of that team's driver links;
    ''' the entry-list row is not touched here.
    ''' </summary>
    Public Sub EListRekursivDelete(ByVal ELIstID As Integer)
        Dim objEichElistTA As New DSet_EListTableAdapters.DEntrylistTA
        Dim objEichTeamTA As New DSet_EListTableAdapters.DEntryTeamTA
        Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA

        Dim ElistDTable As DataTable = New DSet_EList.DEntrylistDataTable
        Dim TeamDTable As DataTable = New DSet_EList.DEntryTeamDataTable
        Dim TeamFahrerDTable As DataTable = New DSet_EList.DTeamFahrerDataTable

        'Daten übergeben
        objEichTeamTA.FillBy(TeamDTable, ELIstID)
        Dim mITeamID As Integer
        Dim sTeamname As String

        ' Rows loaded from the database are only marked as deleted by Delete, so the loop can run
        ' over the same collection while deleting.
        For Each row As System.Data.DataRow In TeamDTable.Rows
            sTeamname = row("Teamname")
            mITeamID = row("ID")
            'TeamFahrerDTable löschen
            objEichTeamFahrerTA.FillByTeamID(TeamFahrerDTable, mITeamID)
            For Each row2 As System.Data.DataRow In TeamFahrerDTable.Rows
                Dim mstrSteamID As String = row2("ID_Steam")
                ' Löschkommando !!!!!!
                row2.Delete()
            Next
            ' Driver links are saved as deleted before their team, so no link row is left pointing
            ' to a removed team.
            objEichTeamFahrerTA.Update(TeamFahrerDTable)
            'Team löschen!
            row.Delete()
        Next
        ' One Update removes all marked teams of the list at once.
        objEichTeamTA.Update(TeamDTable)

    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing and its EndEdit takes no values from the controls, as .NET's do:
    ''' write every binding whose row is new or being edited back to that row.
    ''' </summary>
    Public Function WriteBindings(Parent As Control) As Boolean
        ' Walks the control tree depth-first; for each binding whose current row is new or being
        ' edited, the control's value is written back to that row.
        For Each Child As Control In Parent.Controls
            For Each Bound As Binding In Child.DataBindings
                ' Position is -1 when the bound list is empty, so Current is not read then; a
                ' current item that is not a DataRowView also leaves Row as Nothing.
                Dim Row As DataRowView = If(Bound.BindingManagerBase IsNot Nothing AndAlso Bound.BindingManagerBase.Position >= 0, TryCast(Bound.BindingManagerBase.Current, DataRowView), Nothing)
                If Row IsNot Nothing AndAlso (Row.IsNew OrElse Row.IsEdit) Then Bound.WriteValue()
            Next
            WriteBindings(Child)
        Next
        ' Always returns True.
        Return True
    End Function

    ''' <summary>
    ''' Mono's list controls do not follow a "Table.Column" member path into a DataSet; bind them to the table itself.
    ''' </summary>
    Public Sub ListPathBinding(ParamArray Lists() As Object)
        ' Each argument is late-bound, so any list control with DisplayMember, ValueMember and a
        ' DataSet DataSource works; e.g. "DFahrer.Nachname" selects table DFahrer and column
        ' Nachname.
        For Each List In Lists
            Dim Display() As String = Split(List.DisplayMember, "."), Value() As String = Split(List.ValueMember, ".")
            ' The table is taken from the display path only, and both members need a dot or
            ' indexing (1) fails.
            Dim Table As DataTable = List.DataSource.Tables(Display(0))
            ' The data source is cleared first so the new member names are not applied against the
            ' DataSet, then the table itself is assigned.
            List.DataSource = Nothing
            List.DisplayMember = Display(1)
            List.ValueMember = Value(1)
            List.DataSource = Table
        Next
    End Sub

    ''' <summary>
    ''' Removes every driver link of one team and saves the deletions at once; the team row itself
    ''' stays.
    ''' </summary>
    Public Sub FahrerrekursivDelete(ByVal TeamID As Integer)
        Dim objEichTeamFahrerTA As New DSet_EListTableAdapters.DTeamFahrerTA
        Dim TeamFahrerDTable As DataTable = New DSet_EList.DTeamFahrerDataTable

        objEichTeamFahrerTA.FillByTeamID(TeamFahrerDTable, TeamID)
        For Each row As System.Data.DataRow In TeamFahrerDTable.Rows
            Dim mstrSteamID As String = row("ID_Steam")
            row.Delete()
        Next
        objEichTeamFahrerTA.Update(TeamFahrerDTable)
    End Sub

End Module
End Namespace
