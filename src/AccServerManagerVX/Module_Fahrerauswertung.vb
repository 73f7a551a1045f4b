' Lets the user browse a server's results folder, load one session result JSON and compare the
' laps of two drivers side by side. Server folders fill ListBox1 and the chosen server's result
' files fill ListBox2. Selecting a file deserializes it into a shared leaderboard object, from
' which a driver list and a lap list are each built twice, one copy per comparison side. Selecting
' a driver on either side filters that side's lap list to the driver, fills its lap grid and
' computes three mean lap times limited to a min/max window taken from the form's numeric fields.
' Module-level fields hold all of this state, so the calls must run in order: server, then file,
' then driver.
Imports System.IO
Imports Newtonsoft.Json
Imports System.Data.OleDb

Namespace AccServerManagerVX
''' <summary>
''' All members live in a Module and all read or write controls on the default instance
''' Form_Fahrerauswertung, so the module serves only that one form.
''' </summary>
Module Module_Fahrerauswertung

    '----------------------------------------------------------------------------------------------Objektliste aus Result.json
    Private MO_ResultsDir As String '----------------------------------Pfad der Ausgewählten Resultsdatei (result.json)
    ''' <summary>
    ''' Used by ResultValuesRead to rebuild the full path of the file selected in ListBox2.
    ''' </summary>
    Private MO_ServerForResult As String '----------------------------Servername der derzeit aktuell ausgewählt ist
    ''' <summary>
    ''' Replaced on each successful ResultJsonRead; DriverListsFill and LapsListFill both read from
    ''' it, so drivers and laps always come from the same file.
    ''' </summary>
    Private MO_objResultJ As New leaderboard() '----------------------Objektliste zum Auslesen der result.json
    Private MO_FahrerName1 As String '--------------------------------Name des Erst- bzw. Einzelfahrers
    Private MO_Fahrzeug1 As String '----------------------------------Fahrzeugname des Erst- bzw. Einzelfahrers
    ''' <summary>
    ''' Counted per matching lap in DriverList1View; the valid count shown on the form is this value
    ''' minus MO_InvalidLaps1.
    ''' </summary>
    Private MO_GesamtLaps1 As Integer '-------------------------------Aktuelle größe der Rundenliste in der datagrid1
    Private MO_ValidLaps1 As Integer '--------------------------------Wird nicht ausgewertet
    Private MO_InvalidLaps1 As Integer '------------------------------Gesamtzahl der Ungültigen Runden (ohne Rundenzeitfilterung)
    Private MO_Startnummer1 As Integer '------------------------------Startnummer des Erst- bzw. Einzelfahrers
    Private MO_CarModel1 As Integer '---------------------------------FahrzeugmodellID
    '----------------------------------------------------------------------------------------------------------------------
    Private MO_FahrerName2 As String '--------------------------------Name des Zweitfahrers
    Private MO_Fahrzeug2 As String '----------------------------------Fahrzeugname des Zweitfahrers
    Private MO_GesamtLaps2 As Integer '-------------------------------Aktuelle größe der Rundenliste in der datagrid2
    Private MO_ValidLaps2 As Integer '--------------------------------Wird nicht ausgewertet
    Private MO_InvalidLaps2 As Integer '------------------------------Gesamtzahl der Ungültigen Runden (ohne Rundenzeitfilterung)
    Private MO_Startnummer2 As Integer '------------------------------Startnummer des Zweitfahrers
    Private MO_CarModel2 As Integer '---------------------------------FahrzeugmodellID
    '-----------------------------------------------------------------------------------------------------------------------
    Private MO_D1MinTime As Integer '---------------------------------Min. BezugsMittelzeit für die Einzelrunden
    Private MO_D1MaxTime As Integer '---------------------------------Max. BezugsMittelzeit für Einzelrunden
    ''' <summary>
    ''' Running sums for the filtered mean times: 1 takes valid laps, 2 invalid laps and 3 every lap
    ''' of the selected driver.
    ''' </summary>
    Private MO_D1MidTime1 As Integer
    Private MO_D1MidTime2 As Integer
    Private MO_D1MidTime3 As Integer
    ''' <summary>
    ''' Rounded means, each the matching sum divided by its D1RTZ counter, or 0 when no lap fell
    ''' inside the window.
    ''' </summary>
    Private MO_ErgD1MidTime1 As Integer
    Private MO_ErgD1MidTime2 As Integer
    Private MO_ErgD1MidTime3 As Integer
    ''' <summary>
    ''' Number of lap times added to the matching MO_D1MidTime sum, used as the divisor for the
    ''' mean.
    ''' </summary>
    Private D1RTZ1 As Integer
    Private D1RTZ2 As Integer
    Private D1RTZ3 As Integer
    '---------------------------------------------------
    Private MO_D2MinTime As Integer '---------------------------------Min. BezugsMittelzeit für die Einzelrunden
    Private MO_D2MaxTime As Integer '---------------------------------Max. BezugsMittelzeit für Einzelrunden
    Private MO_D2MidTime1 As Integer
    Private MO_D2MidTime2 As Integer
    Private MO_D2MidTime3 As Integer
    Private MO_ErgD2MidTime1 As Integer
    Private MO_ErgD2MidTime2 As Integer
    Private MO_ErgD2MidTime3 As Integer
    Private D2RTZ1 As Integer
    Private D2RTZ2 As Integer
    Private D2RTZ3 As Integer
    ''---------------------------------------------------------------------------Erste Liste (Datagrids1+3,*2Listen mit Datensätzen)
    Private MO_RCarDriverList1 As New List(Of RCarDriver)
    Private MO_RLapList1 As New List(Of Rlap)
    ''' <summary>
    ''' Rebuilt on each DriverList1View call with only the selected driver's laps.
    ''' </summary>
    Private MO_DriverLapList1 As New List(Of DriverLaps)
    ''----------------------------------------------------------------------------Zweite Liste (Datagrids2+3,*2Listern mit Datensätzen)
    Private MO_RCarDriverList2 As New List(Of RCarDriver)
    Private MO_RLapList2 As New List(Of Rlap)
    Private MO_DriverLapList2 As New List(Of DriverLaps)

    ''----------------------------------DataGrid Strukur erstellen -------------------------------------------------------
    Public Sub initDataGrid1()
        With Form_Fahrerauswertung.DataGridView1
            Dim tbox1 As New DataGridViewTextBoxColumn()
            Dim tbox2 As New DataGridViewTextBoxColumn()
            Dim tbox3 As New DataGridViewTextBoxColumn()
            Dim tbox4 As New DataGridViewTextBoxColumn()
            Dim cbox5 As New DataGridViewCheckBoxColumn()

            tbox1.Name = "Spalte1"
            tbox1.ValueType = GetType(Integer)
            tbox1.Width = 80
            tbox1.HeaderText = "Laptime"
            .Columns.Add(tbox1)

            tbox2.Name = "Spalte2"
            tbox2.ValueType = GetType(Integer)
            tbox2.Width = 80
            tbox2.HeaderText = "Sektor1"
            .Columns.Add(tbox2)

            tbox3.Name = "Spalte3"
            tbox3.ValueType = GetType(Integer)
            tbox3.Width = 80
            tbox3.HeaderText = "Sektor2"
            .Columns.Add(tbox3)

            tbox4.Name = "Spalte4"
            tbox4.ValueType = GetType(Integer)
            tbox4.Width = 80
            tbox4.HeaderText = "Sektor3"
            .Columns.Add(tbox4)

            cbox5.Name = "Spalte 5"
            cbox5.ValueType = GetType(Boolean)
            cbox5.HeaderText = "Valid"
            ' The check box column takes the remaining width because the four time columns are
            ' fixed at 80 pixels.
            cbox5.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns.Add(cbox5)
        End With
    End Sub
    ''' <summary>
    ''' Same layout as initDataGrid1, for DataGridView2, which DriverList2View fills.
    ''' </summary>
    Public Sub initDataGrid2()
        With Form_Fahrerauswertung.DataGridView2
            Dim tbox1 As New DataGridViewTextBoxColumn()
            Dim tbox2 As New DataGridViewTextBoxColumn()
            Dim tbox3 As New DataGridViewTextBoxColumn()
            Dim tbox4 As New DataGridViewTextBoxColumn()
            Dim cbox5 As New DataGridViewCheckBoxColumn()

            tbox1.Name = "Spalte1"
            tbox1.ValueType = GetType(Integer)
            tbox1.Width = 80
            tbox1.HeaderText = "Laptime"
            .Columns.Add(tbox1)

            tbox2.Name = "Spalte2"
            tbox2.ValueType = GetType(Integer)
            tbox2.Width = 80
            tbox2.HeaderText = "Sektor1"
            .Columns.Add(tbox2)

            tbox3.Name = "Spalte3"
            tbox3.ValueType = GetType(Integer)
            tbox3.Width = 80
            tbox3.HeaderText = "Sektor2"
            .Columns.Add(tbox3)

            tbox4.Name = "Spalte4"
            tbox4.ValueType = GetType(Integer)
            tbox4.Width = 80
            tbox4.HeaderText = "Sektor3"
            .Columns.Add(tbox4)

            cbox5.Name = "Spalte 5"
            cbox5.ValueType = GetType(Boolean)
            cbox5.HeaderText = "Valid"
            cbox5.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns.Add(cbox5)
        End With
    End Sub

    '----------------------------------INIT-Timefilter für zeiten-------------------------------------------------------
    Public Sub initTimeFilter()
        ' Converts minutes and seconds from the numeric fields to milliseconds, the unit the
        ' filter compares lap times in, e.g. 1 min 45 s gives (1*60+45)*1000 = 105000.
        With Form_Fahrerauswertung
            ' Value is Decimal, so CInt rounds a fractional result to the nearest integer instead
            ' of truncating it.
            MO_D1MinTime = CInt((.Num_D1Minuten_Min.Value * 60 + .Num_D1Sekunden_Min.Value) * 1000)
            MO_D1MaxTime = CInt((.Num_D1Minuten_Max.Value * 60 + .Num_D1Sekunden_Max.Value) * 1000)
            MO_D2MinTime = CInt((.Num_D2Minuten_Min.Value * 60 + .Num_D2Sekunden_Min.Value) * 1000)
            MO_D2MaxTime = CInt((.Num_D2Minuten_Max.Value * 60 + .Num_D2Sekunden_Max.Value) * 1000)
        End With
    End Sub

    '----------------------------------READ SERVER DIRECTORIES in Liste-------------------------------------------------------
    Public Sub DirlistFA()
        Dim Pfad As String = GlobalV.GlobSettingPfad
        ' With no server root configured the list is left unchanged.
        If Pfad = "" Then Exit Sub
        Form_Fahrerauswertung.ListBox1.Items.Clear()
        ' Only direct subfolders are listed; ServerListFA takes each name as a server folder name.
        Dim DInfo As DirectoryInfo() = (New DirectoryInfo(Pfad).GetDirectories())
        Form_Fahrerauswertung.ListBox1.Items.AddRange(DInfo.Select(Function(d) d.Name).ToArray())
        ' Clearing the results folder makes DeletResults return False until a server is picked
        ' again.
        MO_ResultsDir = ""
    End Sub

    Public Sub ServerListFA()
        If Form_Fahrerauswertung.ListBox1.SelectedItem IsNot Nothing Then
            Dim ServerName As String = Form_Fahrerauswertung.ListBox1.SelectedItem.ToString
            ' Result files are expected in a results subfolder of the server folder.
            Dim ServerResultsPfad As String = GlobalV.GlobSettingPfad & "\" & ServerName & "\results"
            MO_ServerForResult = ServerName
            MO_ResultsDir = ServerResultsPfad
            ResultListFA(ServerResultsPfad)
        End If
    End Sub

    '----------------------------------READ RESULTS FILES in Liste-------------------------------------------------------
    Public Sub ResultListFA(ByVal dirpfad As String)
        ' If DirAction reports the folder missing, the method returns before clearing ListBox2, so
        ' the previous entries stay visible.
        If DirAction(dirpfad, "exist") = False Then Exit Sub
        Form_Fahrerauswertung.ListBox2.Items.Clear()

        Dim SuchMuster As String

        ' Each checked session type appends its own matches, so checking Training and Race lists
        ' both _FP and _R files; with none checked, every file in the folder is listed.
        With Form_Fahrerauswertung
            If .CheckTraining.Checked = True Then
                SuchMuster = "*_FP.*"
                Dim DInfo As FileInfo() = (New DirectoryInfo(dirpfad).GetFiles(SuchMuster, SearchOption.TopDirectoryOnly))
                Form_Fahrerauswertung.ListBox2.Items.AddRange(DInfo.Select(Function(f) f.Name).ToArray())
            End If

            If .CheckQuali.Checked = True Then
                SuchMuster = "*_Q.*"
                Dim DInfo As FileInfo() = (New DirectoryInfo(dirpfad).GetFiles(SuchMuster, SearchOption.TopDirectoryOnly))
                Form_Fahrerauswertung.ListBox2.Items.AddRange(DInfo.Select(Function(f) f.Name).ToArray())
            End If

            If .CheckRace.Checked = True Then
                SuchMuster = "*_R.*"
                Dim DInfo As FileInfo() = (New DirectoryInfo(dirpfad).GetFiles(SuchMuster, SearchOption.TopDirectoryOnly))
                Form_Fahrerauswertung.ListBox2.Items.AddRange(DInfo.Select(Function(f) f.Name).ToArray())
            End If

            If .CheckTraining.Checked = False And .CheckQuali.Checked = False And .CheckRace.Checked = False Then
                SuchMuster = "*.*"
                Dim DInfo As FileInfo() = (New DirectoryInfo(dirpfad).GetFiles(SuchMuster, SearchOption.TopDirectoryOnly))
                Form_Fahrerauswertung.ListBox2.Items.AddRange(DInfo.Select(Function(f) f.Name).ToArray())
            End If
        End With
    End Sub

    ''' <summary>
    ''' Reads the file selected in ListBox2 and, if it deserializes, rebuilds the driver grids and
    ''' the lap lists. Any exception is swallowed, so the form keeps whatever it showed before.
    ''' </summary>
    Public Sub ResultValuesRead()
        Dim ResName As String
        Try
            If Form_Fahrerauswertung.ListBox2.SelectedItem Is Nothing Then Exit Sub
            ResName = Form_Fahrerauswertung.ListBox2.SelectedItem.ToString
            ' Builds the path from MO_ServerForResult instead of MO_ResultsDir; ServerListFA sets
            ' both together and must have run for this path to point at the chosen server.
            Dim _Datei As String = GlobalV.GlobSettingPfad & "\" & MO_ServerForResult & "\results" & "\" & ResName
            Dim RetVal As Boolean = ResultJsonRead(_Datei)
            If RetVal = True Then
                ' Drivers go first; LapsListFill then clears both lap grids and the summary boxes,
                ' so nothing from the previous file remains before a driver is selected.
                DriverListsFill()
                LapsListFill()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the file text was read and deserialized. When ReadJson returns Fail
    ''' or nothing, or parsing throws, it shows a message box and returns False, and MO_objResultJ
    ''' keeps the previous file's data.
    ''' </summary>
    Public Function ResultJsonRead(ByVal DateiName As String) As Boolean
        Dim JsonAusgabe(7, 0) As String
        Dim Datei As String = DateiName

        Try
            Dim AllData As String = ReadJson(Datei)
            If AllData = "Fail" Or AllData = "" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: result.json" & " - Prozedur ResultJsonRead()", "ACC-ServerManager")
                Return False
            End If
            MO_objResultJ = JsonConvert.DeserializeObject(Of leaderboard)(AllData)
            ' Assigning to the function name sets the return value without leaving the Try block.
            ResultJsonRead = True
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.leaderboarderror, "ACC-ServerManager")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds both driver grids from the leaderboard lines, one row per driver of each car. Each
    ''' row carries carId and a driverIndex that must match the values in the lap records, so the
    ''' view methods can find that driver's laps.
    ''' </summary>
    Public Sub DriverListsFill()
        'Datagrids1+3 leeren
        MO_RCarDriverList1.Clear()
        MO_RCarDriverList2.Clear()

        ' An empty leaderboard unbinds both grids and stops; both lists were already cleared
        ' above.
        If MO_objResultJ.sessionResult.leaderBoardLines.Count = 0 Then
            Form_Fahrerauswertung.DataGridDriver1.DataSource = Nothing
            Form_Fahrerauswertung.DataGridDriver2.DataSource = Nothing
            Exit Sub
        End If

        Dim CarID As String
        Dim driverIndex As String
        Dim raceNumber As Integer
        Dim carModell As Integer

        Dim Name As String
        Dim surName As String
        Dim shortName As String
        Dim steamID As String

        Dim IntDrIndex As Integer

        For Each take In MO_objResultJ.sessionResult.leaderBoardLines
            CarID = take.car.carId
            raceNumber = take.car.raceNumber
            carModell = take.car.carModel
            ' driverIndex is the driver's position in the car's drivers array, counted from 0 for
            ' each car; a car with two drivers yields 0 and 1.
            IntDrIndex = 0
            For Each Drivetake In take.car.drivers 'Liest alle Fahrer
                driverIndex = IntDrIndex
                Name = Drivetake.firstName
                surName = Drivetake.lastName
                shortName = Drivetake.shortName
                steamID = Drivetake.playerID

                ' Two separate objects per driver go into the two lists, so the grids never share
                ' row objects.
                MO_RCarDriverList1.Add(New RCarDriver(CarID, driverIndex, raceNumber, carModell, Name, surName, shortName, steamID))
                MO_RCarDriverList2.Add(New RCarDriver(CarID, driverIndex, raceNumber, carModell, Name, surName, shortName, steamID))
                IntDrIndex += 1
            Next
        Next

        With Form_Fahrerauswertung.DataGridDriver1
            ' Unbinding first makes the grid rebind even though the same list instance is assigned
            ' again, because a List(Of T) raises no change notifications.
            .DataSource = Nothing
            .DataSource = MO_RCarDriverList1
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .ColumnHeadersVisible = False
            For Each I As DataGridViewColumn In .Columns
                I.Resizable = DataGridViewTriState.False
            Next
            ' Columns are generated from RCarDriver property names, so renaming a property breaks
            ' these lookups by name as well as the reads by position in the view methods.
            .Columns("Name").Width = 65
            .Columns("surName").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns("shortName").Width = 33
            ' Hidden columns still hold values; the view methods read carID, driverIndex,
            ' raceNumber and carModell from them at positions 0 to 3.
            .Columns("carID").Visible = False
            .Columns("driverIndex").Visible = False
            .Columns("raceNumber").Visible = False
            .Columns("carModell").Visible = False
            .Columns("steamID").Visible = False
        End With

        With Form_Fahrerauswertung.DataGridDriver2
            .DataSource = Nothing
            .DataSource = MO_RCarDriverList2
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .ColumnHeadersVisible = False
            For Each I As DataGridViewColumn In .Columns
                I.Resizable = DataGridViewTriState.False
            Next
            .Columns("Name").Width = 65
            .Columns("surName").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns("shortName").Width = 33
            .Columns("carID").Visible = False
            .Columns("driverIndex").Visible = False
            .Columns("raceNumber").Visible = False
            .Columns("carModell").Visible = False
            .Columns("steamID").Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Copies each lap of the result file into two Rlap lists, one per comparison side, keeping
    ''' car, driver index, lap time, validity flag and the first three split times.
    ''' </summary>
    Public Sub LapsListFill()
        Dim carID As Integer
        Dim driverIndex As Integer
        Dim lapTime As Integer
        Dim isValidForBest As Boolean

        Dim splits(5) As Integer
        Dim arrStelle As String

        ' Clears both lap grids and all summary text boxes, so no figures from an earlier file or
        ' driver remain.
        ClearAllRows()

        'Datagrids1+3 leeren
        MO_RLapList1.Clear()
        MO_RLapList2.Clear()

        For Each take In MO_objResultJ.laps
            carID = take.carId
            driverIndex = take.driverIndex
            lapTime = take.laptime
            isValidForBest = take.isValidForBest
            ' Split times are copied in order into splits; only the first three reach Rlap, as
            ' sectors 1 to 3.
            arrStelle = 0
            For Each take2 In take.splits
                splits(arrStelle) = take2
                arrStelle += 1
            Next

            MO_RLapList1.Add(New Rlap(carID, driverIndex, lapTime, isValidForBest, splits(0), splits(1), splits(2)))
            MO_RLapList2.Add(New Rlap(carID, driverIndex, lapTime, isValidForBest, splits(0), splits(1), splits(2)))
        Next
    End Sub

    ''' <summary>
    ''' Shows the laps of the driver selected in DataGridDriver1. It resets the side-1 counters,
    ''' reads car and driver from the selected row, filters MO_RLapList1 to that pair, fills
    ''' DataGridView1 and writes the counts and three filtered means to the text boxes. Any
    ''' exception is swallowed, leaving whatever was already written.
    ''' </summary>
    Public Sub DriverList1View() 'Erste Liste
        Dim carID As Integer
        Dim driverIndex As Integer

        Try
            '------------------Zähler leeren-----------------------------
            D1RTZ1 = 0  'Zähler 1 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            D1RTZ2 = 0  'Zähler 2 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            D1RTZ3 = 0  'Zähler 3 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            MO_FahrerName1 = ""
            '-----------------------------------------------------------
            MO_D1MidTime1 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_D1MidTime2 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_D1MidTime3 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_GesamtLaps1 = 0  'Reset Gesamtrunden
            MO_InvalidLaps1 = 0 'Reset ungültige Runden
            '-----------Liste der Einzelfahrerrunden leeren---------------
            MO_DriverLapList1.Clear()    'Liste der Einzelfahrerrunden leeren
            '----------------------------------------------------------------------------------------------------------
            initTimeFilter() 'Rundenzeit Filter Initialisieren

            '--------------gridI Einträge Prüfen, und vorhandene Werte auslesen------------------
            With Form_Fahrerauswertung.DataGridDriver1    'Tippt die Fahrerliste ab
                Dim ZELLE1 As DataGridViewRow

                ' With no row selected, carID and driverIndex keep their default of 0, so the loop
                ' below picks the laps of car 0, driver 0.
                If .SelectedRows.Count > 0 Then
                    ZELLE1 = .SelectedRows(0)
                    ' Cells are read by position and rely on RCarDriver's property order: 0 carID,
                    ' 1 driverIndex, 2 raceNumber, 3 carModell, 4 Name, 5 surName.
                    Dim valCarId As Object = ZELLE1.Cells(0).Value
                    Dim valDrIndex As Object = ZELLE1.Cells(1).Value

                    If ZELLE1.Cells(0).Value = 0 Then
                        MessageBox.Show("Kein Zellwert für CARID")
                    End If

                    carID = CType(valCarId, Integer)
                    driverIndex = CType(valDrIndex, Integer)
                    MO_Startnummer1 = CInt(ZELLE1.Cells(2).Value)
                    MO_CarModel1 = CInt(ZELLE1.Cells(3).Value)
                    MO_FahrerName1 = ZELLE1.Cells(4).Value & " " & ZELLE1.Cells(5).Value
                End If
            End With
            '----------------------------------------------------------------------------------------------------

            '----------------------------- Alle Werte vom ausgewählten Fahrer in Einzelliste laden.
            For Each item In MO_RLapList1 'Geht alle runden einzeln durch
                ' Both car and driver index must match, since driver indices repeat across cars.
                If item.carID = carID And item.driverIndex = driverIndex Then
                    MO_DriverLapList1.Add(New DriverLaps(item.carID, item.driverIndex, item.isValid, item.lapTime, item.sektor1, item.sektor2, item.sektor3))
                    MO_GesamtLaps1 += 1   'Gesamtrunden des Fahrers
                    ' Every matching lap goes to mean 3, valid laps also to mean 1 and invalid
                    ' laps to mean 2, so mean 3 covers both groups within the time window.
                    D1ZMittel3(item.lapTime) 'Nur für Anzahl Runden - Alle (Valid & Invalid)
                    If item.isValid = True Then
                        D1ZMittel1(item.lapTime)  'Übergabe der Rundenzeit nach MO_D1MidTime1
                    End If
                    If item.isValid = False Then
                        ' Invalid laps are counted before the time filter, so the lap totals on
                        ' the form include laps outside the window.
                        MO_InvalidLaps1 += 1   'Gesamtrunden des Fahrers in Invalid
                        D1ZMittel2(item.lapTime)  'Übergabe der Rundenzeit nach MO_D1MidTime2
                    End If
                End If
            Next

            '---------------------Datagrid der Runden aufbauen-------------------------
            With Form_Fahrerauswertung
                ' DataGridView1 is unbound, so without clearing, the new rows would be appended to
                ' the previous driver's rows.
                .DataGridView1.Rows.Clear()
                For Each Take In MO_DriverLapList1
                    Dim Zeile As New DataGridViewRow
                    Zeile.CreateCells(.DataGridView1)
                    ' The value order must match the columns created in initDataGrid1.
                    Zeile.SetValues(timeform2(Take.lapTime), timeform2(Take.sektor1), timeform2(Take.sektor2), timeform2(Take.sektor3), Take.isValid)
                    .DataGridView1.Rows.Add(Zeile)
                Next

                ' Looks up the car name in the database by model ID; CarSelect returns an empty
                ' string or DB Error when it finds none.
                MO_Fahrzeug1 = CarSelect(MO_CarModel1)
                'Mittelzeit aus D1: Zeitwerte und RTZ holen (RTZ = Anzahl der Rundenzeiten die in die Berechnung eingeflossen sind)
                If D1RTZ1 > 0 Then MO_ErgD1MidTime1 = CInt(MO_D1MidTime1 / D1RTZ1) Else MO_ErgD1MidTime1 = 0
                If D1RTZ2 > 0 Then MO_ErgD1MidTime2 = CInt(MO_D1MidTime2 / D1RTZ2) Else MO_ErgD1MidTime2 = 0
                If D1RTZ3 > 0 Then MO_ErgD1MidTime3 = CInt(MO_D1MidTime3 / D1RTZ3) Else MO_ErgD1MidTime3 = 0

                .txtFahrerName1.Text = MO_FahrerName1
                .txtFahrzeug1.Text = MO_Fahrzeug1
                .txtGesRunden1.Text = CStr(MO_GesamtLaps1)
                ' The valid count is derived, not counted, e.g. 12 laps with 3 invalid shows 9.
                .txtRundenValid1.Text = CStr(MO_GesamtLaps1 - MO_InvalidLaps1)
                .txtRundenInvalid1.Text = CStr(MO_InvalidLaps1)
                .txtD1TimeMittel1.Text = timeform2(MO_ErgD1MidTime1)
                .txtD1TimeMittel2.Text = timeform2(MO_ErgD1MidTime2)
                .txtD1TimeMittel3.Text = timeform2(MO_ErgD1MidTime3)
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of DriverList1View for the second side, using DataGridDriver2, MO_RLapList2,
    ''' DataGridView2 and the D2 window; unlike the first side, it shows no message when the car ID
    ''' cell is 0.
    ''' </summary>
    Public Sub DriverList2View() 'Zweite Liste
        Dim carID As Integer
        Dim driverIndex As Integer

        Try
            '------------------Zähler leeren-----------------------------
            D2RTZ1 = 0 'Zähler 1 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            D2RTZ2 = 0 'Zähler 2 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            D2RTZ3 = 0 'Zähler 3 leeren!! (für errechnen der Mittelzeiten unter Berücksichtigung der Rundenzeitfilter)
            MO_FahrerName2 = ""
            '-----------------------------------------------------------
            MO_D2MidTime1 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_D2MidTime2 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_D2MidTime3 = 0   'Reset Rundenzeitfilter Mittlewert
            MO_GesamtLaps2 = 0  'Reset Gesamtrunden
            MO_InvalidLaps2 = 0 'Reset ungültige Runden
            '-----------Liste der Einzelfahrerrunden leeren---------------
            MO_DriverLapList2.Clear()    'Liste der Einzelfahrerrunden leeren
            '----------------------------------------------------------------------------------------------------------
            initTimeFilter() 'Rundenzeit Filter Initialisieren

            '--------------gridII Einträge Prüfen, und vorhandene Werte auslesen------------------
            MO_FahrerName2 = ""
            With Form_Fahrerauswertung.DataGridDriver2    'Tippt die Fahrerliste ab
                Dim ZELLE1 As DataGridViewRow

                If .SelectedRows.Count > 0 Then
                    ZELLE1 = .SelectedRows(0)
                    Dim valCarId As Object = ZELLE1.Cells(0).Value
                    Dim valDrIndex As Object = ZELLE1.Cells(1).Value

                    ' Same positional reads as in DriverList1View; changing RCarDriver's property
                    ' order changes what lands in each variable.
                    carID = CType(valCarId, Integer)
                    driverIndex = CType(valDrIndex, Integer)
                    MO_Startnummer2 = CInt(ZELLE1.Cells(2).Value)
                    MO_CarModel2 = CInt(ZELLE1.Cells(3).Value)
                    MO_FahrerName2 = ZELLE1.Cells(4).Value & " " & ZELLE1.Cells(5).Value
                End If
            End With
            '----------------------------------------------------------------------------------------------------

            '----------------------------- Alle Werte vom ausgewählten Fahrer in Einzelliste laden.
            For Each item In MO_RLapList2 'Geht alle runden einzeln durch
                If item.carID = carID And item.driverIndex = driverIndex Then
                    MO_DriverLapList2.Add(New DriverLaps(item.carID, item.driverIndex, item.isValid, item.lapTime, item.sektor1, item.sektor2, item.sektor3))
                    MO_GesamtLaps2 += 1
                    D2ZMittel3(item.lapTime) 'Nur für Anzahl Runden - Alle (Valid & Invalid)
                    If item.isValid Then
                        D2ZMittel1(item.lapTime) 'Übergabe der Rundenzeit nach MO_D2MIdTime1
                    End If
                    If item.isValid = False Then
                        MO_InvalidLaps2 += 1
                        D2ZMittel2(item.lapTime) 'Übergabe der Rundenzeit nach MO_D2MIdTime2
                    End If
                End If
            Next

            '---------------------Datagrid der Runden aufbauen-------------------------
            With Form_Fahrerauswertung
                .DataGridView2.Rows.Clear()
                For Each Take In MO_DriverLapList2
                    Dim Zeile As New DataGridViewRow
                    Zeile.CreateCells(.DataGridView2)
                    Zeile.SetValues(timeform2(Take.lapTime), timeform2(Take.sektor1), timeform2(Take.sektor2), timeform2(Take.sektor3), Take.isValid)
                    .DataGridView2.Rows.Add(Zeile)
                Next

                MO_Fahrzeug2 = CarSelect(MO_CarModel2)
                'Mittelzeit aus D2: Zeitwerte und RTZ holen (RTZ = Anzahl der Rundenzeiten die in die Berechnung eingeflossen sind)
                If D2RTZ1 > 0 Then MO_ErgD2MidTime1 = CInt(MO_D2MidTime1 / D2RTZ1) Else MO_ErgD2MidTime1 = 0
                If D2RTZ2 > 0 Then MO_ErgD2MidTime2 = CInt(MO_D2MidTime2 / D2RTZ2) Else MO_ErgD2MidTime2 = 0
                If D2RTZ3 > 0 Then MO_ErgD2MidTime3 = CInt(MO_D2MidTime3 / D2RTZ3) Else MO_ErgD2MidTime3 = 0

                .txtFahrerName2.Text = MO_FahrerName2
                .txtFahrzeug2.Text = MO_Fahrzeug2
                .txtGesRunden2.Text = CStr(MO_GesamtLaps2)
                .txtRundenValid2.Text = CStr(MO_GesamtLaps2 - MO_InvalidLaps2)
                .txtRundenInvalid2.Text = CStr(MO_InvalidLaps2)
                .txtD2TimeMittel1.Text = timeform2(MO_ErgD2MidTime1)
                .txtD2TimeMittel2.Text = timeform2(MO_ErgD2MidTime2)
                .txtD2TimeMittel3.Text = timeform2(MO_ErgD2MidTime3)
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the lap grids, the lap counters and every summary text box. The filtered sums and RTZ
    ''' counters are left alone because each view method resets them before use.
    ''' </summary>
    Public Sub ClearAllRows() 'DataGrids geleert (Zeilen) und die Labels
        With Form_Fahrerauswertung
            .DataGridView1.Rows.Clear()
            .DataGridView2.Rows.Clear()
            MO_FahrerName1 = ""
            MO_Fahrzeug1 = ""
            MO_GesamtLaps1 = 0
            MO_InvalidLaps1 = 0
            MO_FahrerName2 = ""
            MO_Fahrzeug2 = ""
            MO_GesamtLaps2 = 0
            MO_InvalidLaps2 = 0

            .txtFahrerName1.Text = ""
            .txtFahrzeug1.Text = ""
            .txtGesRunden1.Text = ""
            .txtRundenValid1.Text = ""
            .txtRundenInvalid1.Text = ""
            .txtFahrerName2.Text = ""
            .txtFahrzeug2.Text = ""
            .txtGesRunden2.Text = ""
            .txtRundenValid2.Text = ""
            .txtRundenInvalid2.Text = ""
            .txtD1TimeMittel1.Text = ""
            .txtD1TimeMittel2.Text = ""
            .txtD1TimeMittel3.Text = ""
            .txtD2TimeMittel1.Text = ""
            .txtD2TimeMittel2.Text = ""
            .txtD2TimeMittel3.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Returns the car name for a model ID from the DataCars table of the Access database under
    ''' GlobalV.GlobCommonData. It returns an empty string when no row matches and DB Error when the
    ''' connection or query fails.
    ''' </summary>
    Public Function CarSelect(ByVal IDCar As Integer) As String
        Dim carName As String
        Dim DBPfad_Driver As String = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        ' The ACE OLE DB 12.0 provider must be installed for the connection to open.
        Dim DBPfad_Drivers As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DBPfad_Driver
        ' OLE DB binds parameters by position, not by name, so the single parameter added in
        ' GetCarModel fills the one placeholder.
        Dim query As String = "SELECT ID, Fahrzeug FROM DataCars WHERE ID = @ID"

        carName = GetCarModel(DBPfad_Drivers, query, IDCar)
        Return carName
    End Function

    Private Function GetCarModel(ByVal connectionString As String, ByVal query As String, ByVal carId As Integer) As String
        Try
            ' A new connection is opened per lookup; the Using blocks dispose reader, command and
            ' connection even when returning from inside them.
            Using connection As New OleDbConnection(connectionString)
                connection.Open()
                Using command As New OleDbCommand(query, connection)
                    command.Parameters.AddWithValue("@ID", carId)
                    Using reader As OleDbDataReader = command.ExecuteReader()
                        If reader.Read() Then
                            ' Only the first matching row is read.
                            Return reader("Fahrzeug").ToString()
                        Else
                            Return String.Empty
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Return "DB Error"
        End Try
    End Function

    ''' <summary>
    ''' Deletes every file selected in ListBox2 from MO_ResultsDir, then relists the folder. Returns
    ''' True when at least one file was deleted, and False when none was selected, the folder is
    ''' unset or an exception occurs. Files deleted before an exception stay deleted, and the list
    ''' is then not rebuilt.
    ''' </summary>
    Public Function DeletResults() As Boolean
        If MO_ResultsDir = "" Then Return False

        Try
            With Form_Fahrerauswertung
                ' Items stay in the list while their files are deleted, so the indices stay valid
                ' until ResultListFA rebuilds the list afterwards.
                For lf = 0 To .ListBox2.Items.Count - 1
                    If .ListBox2.GetSelected(lf) = True Then
                        Dim x As String = .ListBox2.Items(lf).ToString
                        File.Delete(MO_ResultsDir & "\" & x)
                        DeletResults = True
                    End If
                Next
                .ListBox2.ClearSelected()
            End With
            ResultListFA(MO_ResultsDir)
        Catch ex As Exception
            Form_Fahrerauswertung.ListBox2.ClearSelected()
            DeletResults = False
        End Try
    End Function

    '----------------CLASS WICHTIG - Liste-------------------------
    Public Class RCarDriver
        Public Property carID As String
        Public Property driverIndex As String
        Public Property raceNumber As Integer
        Public Property carModell As Integer
        Public Property Name As String
        Public Property surName As String
        Public Property shortName As String
        Public Property steamID As String

        ''' <summary>
        ''' raceNumber arrives as a String and is converted with CInt; DriverListsFill passes an
        ''' Integer, which is converted to String for the call and back here.
        ''' </summary>
        Public Sub New(ByVal lcarid As String, ByVal ldriverIndex As String, ByVal lraceNumber As String, ByVal lCarModel As Integer, ByVal lName As String, ByVal lSurName As String, ByVal lShortName As String, ByVal lSteamId As String)
            Me.carID = lcarid
            Me.driverIndex = ldriverIndex
            Me.raceNumber = CInt(lraceNumber)
            Me.carModell = lCarModel
            Me.name = lName
            Me.surName = lSurName
            Me.shortName = lShortName
            Me.steamID = lSteamId
        End Sub
    End Class

    '----------------CLASS Rlap (Rundenliste)-------------------------
    Public Class Rlap
        Public Property carID As Integer
        Public Property driverIndex As Integer
        Public Property lapTime As Integer
        Public Property isValid As Boolean
        Public Property sektor1 As Integer
        Public Property sektor2 As Integer
        Public Property sektor3 As Integer

        Public Sub New(ByVal lcarid As Integer, ByVal ldriverIndex As Integer, ByVal llapTime As Integer, ByVal lisValid As Boolean, ByVal lsektor1 As Integer, ByVal lsektor2 As Integer, ByVal lsektor3 As Integer)
            Me.carID = lcarid
            Me.driverIndex = ldriverIndex
            Me.lapTime = llapTime
            Me.isValid = lisValid
            Me.sektor1 = lsektor1
            Me.sektor2 = lsektor2
            Me.sektor3 = lsektor3
        End Sub
    End Class

    '----------------CLASS DriverLaps-------------------------
    Public Class DriverLaps
        Public Property carID As Integer
        Public Property driverIndex As Integer
        Public Property isValid As Boolean
        Public Property lapTime As Integer
        Public Property sektor1 As Integer
        Public Property sektor2 As Integer
        Public Property sektor3 As Integer

        Public Sub New(ByVal lcarid As Integer, ByVal ldriverIndex As Integer, ByVal lisValid As Boolean, ByVal llapTime As Integer, ByVal lsektor1 As Integer, ByVal lsektor2 As Integer, ByVal lsektor3 As Integer)
            Me.carID = lcarid
            Me.driverIndex = ldriverIndex
            Me.isValid = lisValid
            Me.lapTime = llapTime
            Me.sektor1 = lsektor1
            Me.sektor2 = lsektor2
            Me.sektor3 = lsektor3
        End Sub
    End Class

    ''' <summary>
    ''' Adds a lap time to the valid-lap sum only if it lies inside the inclusive window: with
    ''' 100000 to 120000, a lap of 120000 counts and 99999 does not. If the minimum exceeds the
    ''' maximum, no lap counts and the mean stays 0.
    ''' </summary>
    Private Sub D1ZMittel1(ByVal RTime As Integer)
        If RTime >= MO_D1MinTime And RTime <= MO_D1MaxTime Then
            MO_D1MidTime1 += RTime
            D1RTZ1 += 1
        End If
    End Sub

    ''' <summary>
    ''' Same window test as D1ZMittel1, feeding the invalid-lap sum.
    ''' </summary>
    Private Sub D1ZMittel2(ByVal RTime As Integer)
        If RTime >= MO_D1MinTime And RTime <= MO_D1MaxTime Then
            MO_D1MidTime2 += RTime
            D1RTZ2 += 1
        End If
    End Sub

    ''' <summary>
    ''' Same window test, feeding the all-laps sum that DriverList1View calls for every lap of the
    ''' driver.
    ''' </summary>
    Private Sub D1ZMittel3(ByVal RTime As Integer)
        If RTime >= MO_D1MinTime And RTime <= MO_D1MaxTime Then
            MO_D1MidTime3 += RTime
            D1RTZ3 += 1
        End If
    End Sub

    ''' <summary>
    ''' Side-2 counterpart of D1ZMittel1, using the D2 window set by initTimeFilter.
    ''' </summary>
    Private Sub D2ZMittel1(ByVal RTime As Integer)
        If RTime >= MO_D2MinTime And RTime <= MO_D2MaxTime Then
            MO_D2MidTime1 += RTime
            D2RTZ1 += 1
        End If
    End Sub

    ''' <summary>
    ''' Side-2 counterpart of D1ZMittel2, feeding the invalid-lap sum.
    ''' </summary>
    Private Sub D2ZMittel2(ByVal RTime As Integer)
        If RTime >= MO_D2MinTime And RTime <= MO_D2MaxTime Then
            MO_D2MidTime2 += RTime
            D2RTZ2 += 1
        End If
    End Sub

    ''' <summary>
    ''' Side-2 counterpart of D1ZMittel3, feeding the all-laps sum.
    ''' </summary>
    Private Sub D2ZMittel3(ByVal RTime As Integer)
        If RTime >= MO_D2MinTime And RTime <= MO_D2MaxTime Then
            MO_D2MidTime3 += RTime
            D2RTZ3 += 1
        End If
    End Sub

    ''' <summary>
    ''' Milliseconds as a lap time, in the format of timeform_Track.
    ''' </summary>
    Public Function timeform2(Zeit As Integer) As String
        ' Used for lap, sector and mean values alike, so a mean of 0 from an empty window is
        ' formatted like any other time.
        Return timeform_Track(Zeit)
    End Function

End Module
End Namespace
