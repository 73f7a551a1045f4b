' Turns qualifying result files into a driver ranking and cup split for the evaluation form, and
' supplies lookup tables for track, session, weekend and wet/dry labels. QEGridFuellen parses one
' leaderboard JSON and inserts its qualifying rows into TB_QErgebnis. QMittelwert reads those rows
' back and inserts one mean per driver into TB_QMittelwert. QGesamtMittel averages those means
' into TB_QGesamtMittel, and Cupeinteilung sorts drivers with four results into five cup tables.
' Each step reads the table the step before writes, so they must run in that order; lap minimum,
' averaging mode and class offsets come from Form_Auswertung controls at call time.
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json
Imports FluentFTP
Imports System.Xml.Serialization

Namespace AccServerManagerV4
Module Module_Auswertung

    ''' <summary>
    ''' Refills Comb_Settings with the subdirectories of GlobSettingPfad. With an empty path
    ''' (Nothing also compares equal to "" in VB) the list is left as it was, so entries from an
    ''' earlier path stay visible.
    ''' </summary>
    Public Sub DirListSettings()
        Dim dirInfo As DirectoryInfo

        ' Setting Liste aktualisieren
        If GlobSettingPfad = "" Then
        Else

            ' Clearing first keeps AddRange from appending a second copy of the same folders on
            ' each call.
            Form_Auswertung.Comb_Settings.Items.Clear()
            dirInfo = New DirectoryInfo(GlobSettingPfad)
            ' GetDirectories throws if the folder does not exist, and nothing here catches it, so
            ' the exception reaches the caller.
            Form_Auswertung.Comb_Settings.Items.AddRange(dirInfo.GetDirectories())

        End If

    End Sub

    ''' <summary>
    ''' Imports one leaderboard JSON file. Each line that meets the total-time and lap limits
    ''' becomes a new TB_QErgebnis row tagged with SettingName and a date slice of DateiName, and
    ''' all rows are inserted in one adapter Update at the end. A file that cannot be read or parsed
    ''' shows a message and inserts nothing.
    ''' </summary>
    Public Sub QEGridFuellen(ByVal DateiName As String, ByVal SettingName As String)

        Dim Lboard As New leaderboard
        Dim infos(7, 0) As String

        ' Variablen setzen
        Dim Datei As String
        Dim PKZ As Integer
        Dim HPKZ As Integer
        Dim Runden As Integer
        Dim Runden2 As Integer

        ' DataSet setzen
        Dim DataSetEList As DataSet = Form_ELVerwaltung.DSet_EList

        ' Utf8 Encoder zur Verwendung verfügbar machen
        Dim Unicode As Encoding = Encoding.Unicode
        Dim ASCII As Encoding = Encoding.ASCII
        Dim Utf8 As Encoding = Encoding.UTF8

        ' Datatable vor Fill löschen (Tabelle ist sonst immer zu 2X gefüllt)
        Form_Leaderboard.DSet_EntryList.Tables("DataLeaderB").Clear()

        ' Variablen zuweisen
        Datei = DateiName

        ' Lesen der Ergebnis Json
        Try
            ' Encoding.Unicode (UTF-16) is only the fallback; ReadAllText still follows a byte
            ' order mark if the file has one.
            Lboard = JsonConvert.DeserializeObject(Of leaderboard)(File.ReadAllText(Datei, Unicode))

            ' Taken inside the Try, so a file that deserializes to Nothing or lacks sessionResult
            ' or leaderBoardLines raises here and is reported like a parse error; HPKZ then bounds
            ' the loop below.
            HPKZ = Lboard.sessionResult.leaderBoardLines.Count

            ' ---------------------------------------------------------------------------------------------------

        Catch
            ' Exit Sub leaves TB_QErgebnis untouched for this file, but the DataLeaderB table
            ' cleared above stays empty.
            MessageBox.Show(My.Resources.Resources_Lang.leaderboarderror, "ACC-ServerManager")
            Exit Sub
        End Try

        ' TableE1 starts empty and is never filled from the database, so the Update at the end
        ' only inserts the rows added in this call and leaves earlier results in place.
        Dim adapterE1 As New DSet_AusWTableAdapters.QErgebnisTA
        Dim TableE1 As New DSet_AusW.TB_QErgebnisDataTable

        Try
            TableE1.Clear()
        Catch e As DataException
            Console.WriteLine("Exception of type {0} occurred.", e.GetType.ToString())
        End Try

        PKZ = 0

        ' Weitere vorbereitung bzw einlesen der Globalen Variablen

        Dim SName As String

        SName = SettingName

        ' End Ergebniss Grid Füllen

        Dim I1 As Integer
        Dim Datum As String

        I1 = Len(DateiName)
        ' Takes 13 characters starting 20 characters from the end, i.e. the last 20 characters
        ' minus their final 7. For a 40-character path Mid starts at position 21 and returns
        ' positions 21 to 33. A name shorter than 20 characters gives a start below 1, which Mid
        ' rejects with an ArgumentException outside any Try.
        Datum = Mid(DateiName, I1 - 19, 13)

        Dim Min1 As Integer
        Dim RFilter As Integer
        Dim Rennen As Integer

        'MinRunden wählen -3 wegen einführungs und Abschlussrunde
        RFilter = CInt(Form_Auswertung.Num_Lap.Value - 3)

        ' --------------------------------------------------------------------------------------------

        For Runden2 = 0 To HPKZ - 1

            'Runden Ermitteln um gree rUnden raus zu halten 
            Runden = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lapCount

            ' RFilter is Num_Lap minus 3, so with Num_Lap 12 a line needs at least 9 laps and a
            ' totalTime of at most 24000000 to be stored. VB And evaluates both sides, so both
            ' timing values are read for every line. Lines that fail are dropped without any
            ' trace.
            If Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.totalTime <= 24000000 _
                            And Runden >= RFilter Then

                PKZ = PKZ + 1

                ' Ergebnisgrid füllen
                Dim TableR1 As DataRow = TableE1.NewRow
                ' Setting and DDatum are the same for every row of one file; QMittelwert later
                ' copies them from the driver's rows into its own table.
                TableR1("Setting") = SName
                TableR1("DDatum") = Datum
                ' SteamID is the key that QMittelwert and QGesamtMittel use to select a driver's
                ' rows.
                TableR1("SteamID") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).currentDriver.playerId
                TableR1("Name") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).currentDriver.lastName
                TableR1("Vorname") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).currentDriver.firstName
                ' Rundenzeit holds the best lap and Gesamtzeit the total time; QMittelwert divides
                ' Gesamtzeit by Runden to get an average lap.
                TableR1("Rundenzeit") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.bestLap
                TableR1("Gesamtzeit") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.totalTime
                TableR1("Runden") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lapCount
                ' Sektorzeiten
                If Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.bestSplits.Count = 3 Then
                    ' Only exactly three best splits are copied; any other count, larger or
                    ' smaller, writes 0 to all three columns, and those zeros then enter the
                    ' sector mode of QMittelwert.
                    TableR1("BestSektor1") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.bestSplits.Item(0)
                    TableR1("BestSektor2") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.bestSplits.Item(1)
                    TableR1("BestSektor3") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.bestSplits.Item(2)
                Else
                    TableR1("BestSektor1") = 0
                    TableR1("BestSektor2") = 0
                    TableR1("BestSektor3") = 0
                End If

                ' Last-lap splits are checked on their own, so a row can carry real best sectors
                ' next to zero last sectors.
                If Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lastSplits.Count = 3 Then

                    TableR1("LastSektor1") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lastSplits.Item(0)
                    TableR1("LastSektor2") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lastSplits.Item(1)
                    TableR1("LastSektor3") = Lboard.sessionResult.leaderBoardLines.Item(Runden2).timing.lastSplits.Item(2)
                Else
                    TableR1("LastSektor1") = 0
                    TableR1("LastSektor2") = 0
                    TableR1("LastSektor3") = 0
                End If

                ' The row goes into the in-memory table only; nothing reaches the database until
                ' the Update below.
                TableE1.Rows.Add(TableR1)

            End If

        Next


        ' One Update inserts all accepted lines; if it throws, the exception goes to the caller
        ' since no Try surrounds it.
        adapterE1.Update(TableE1)

    End Sub


    ''' <summary>
    ''' Builds one mean per driver from the TB_QErgebnis rows the adapter returns. For each driver
    ''' in the EindFahrer list it selects that driver's results, keeps those within the best-lap and
    ''' lap-count limits, averages them by the chosen mode and inserts one TB_QMittelwert row.
    ''' Update is the last step inside the Try, so any exception shows one message and nothing is
    ''' inserted.
    ''' </summary>
    Public Sub QMittelwert()

        Dim adapterE1 As New DSet_AusWTableAdapters.QErgebnisTA
        Dim adapterF1 As New DSet_AusWTableAdapters.EindFahrerTA
        Dim adapterM1 As New DSet_AusWTableAdapters.TB_QMittelwertTA
        Dim TableE1 As New DSet_AusW.TB_QErgebnisDataTable
        Dim TableF1 As New DSet_AusW.ABF_EindFahrerDataTable
        Dim TableM1 As New DSet_AusW.TB_QMittelwertDataTable

        ' End Ergebniss Grid Füllen
        ' Fill der Adapter     

        adapterE1.Fill(TableE1)
        ' TableF1 supplies the set of drivers; a driver present in the results but absent from
        ' this list gets no mean.
        adapterF1.Fill(TableF1)

        ' ------------------------------------------------------------------------

        Dim SID, Where As String
        Dim RFoundRows() As DataRow

        Try


            Dim GRennen As Integer
            Dim Rennen, TRA, TRB, TRC As Long
            Dim Vorname, Name, SName, SDatum, RSID As String
            Dim Durchschnittszeit As Long
            Dim RRunden As Long
            Dim RStart As Integer
            Dim RZeit As Long
            Dim QRennen As Integer
            Dim Imp, Redur, RZeitS, bestZ1, bestZ2, bestZ3, LRunden, RAnzahl As Integer

            ' alle Fahrer einlesen
            For Each newRow As DataRow In TableF1.Rows

                ' Auswertung Cupeinteilung

                Select Case True

                    ' Select Case True takes the first checked result button, so QRennen is 1 to 5
                    ' and the same for every driver of one run. With none checked it keeps its
                    ' last value, which is 0 for the first driver.
                    Case Form_Auswertung.Rbtn_QResult1.Checked = True
                        QRennen = 1

                    Case Form_Auswertung.Rbtn_QResult2.Checked = True
                        QRennen = 2

                    Case Form_Auswertung.Rbtn_QResult3.Checked = True
                        QRennen = 3

                    Case Form_Auswertung.Rbtn_QResult4.Checked = True
                        QRennen = 4

                    Case Form_Auswertung.Rbtn_QResult5.Checked = True
                        QRennen = 5

                End Select

                Console.WriteLine("-----------------------------------------------")

                Dim Sort As String = "SteamID ASC"

                SID = newRow("SteamID")
                Name = newRow("Name")

                Console.WriteLine("Steam-ID = : " & SID)
                Console.WriteLine("Name =     : " & Name)

                ' Single quotes in the ID are doubled so DataTable.Select reads them as part of
                ' the literal: an ID a'b becomes SteamId = 'a''b'.
                Where = "SteamId = '" & Replace(SID, "'", "''") & "'"

                RFoundRows = TableE1.Select(Where, Sort)

                ' alle Rennen eines Fahrers Addieren

                GRennen = 0
                ' All sums and counters are reset per driver so one driver's totals never carry
                ' into the next.
                Rennen = 0
                TRB = 0
                TRC = 0
                TRA = 0
                RAnzahl = 0
                ' GRennen counts every stored row of the driver, accepted or not, and is only
                ' logged.
                GRennen = RFoundRows.Length

                Console.WriteLine("GRennen =  : " & GRennen)
                Console.WriteLine("-------------------------")

                For ERow = 0 To (RFoundRows.Length - 1)

                    SName = RFoundRows(ERow).Item("Setting")
                    SDatum = RFoundRows(ERow).Item("DDatum")
                    RSID = RFoundRows(ERow).Item("SteamID")
                    Name = RFoundRows(ERow).Item("Name")
                    Vorname = RFoundRows(ERow).Item("Vorname")
                    ' RRunden takes the best lap (Rundenzeit) and RStart the total time
                    ' (Gesamtzeit); Imp, Redur and RZeitS take the three best sectors and bestZ1
                    ' to bestZ3 the three last sectors, the mapping the sector sum below depends
                    ' on.
                    RRunden = RFoundRows(ERow).Item("Rundenzeit")
                    RStart = RFoundRows(ERow).Item("Gesamtzeit")
                    LRunden = RFoundRows(ERow).Item("Runden")
                    Imp = RFoundRows(ERow).Item("BestSektor1")
                    Redur = RFoundRows(ERow).Item("BestSektor2")
                    RZeitS = RFoundRows(ERow).Item("BestSektor3")
                    bestZ1 = RFoundRows(ERow).Item("LastSektor1")
                    bestZ2 = RFoundRows(ERow).Item("LastSektor2")
                    bestZ3 = RFoundRows(ERow).Item("LastSektor3")

                    Dim MinRunden As Integer

                    ' Same minimum as QEGridFuellen uses, so rows stored under the current Num_Lap
                    ' pass the lap test again; raising Num_Lap between the two calls drops rows
                    ' here and counts them in RAnzahl. The best lap must also be at most 240000.
                    MinRunden = CInt(Form_Auswertung.Num_Lap.Value - 3)

                    ' Wertung nur für gültige Rennen
                    If RRunden <= 240000 And LRunden >= MinRunden Then

                        ' Berechnung und Add einer Rennzeit in die Addition
                        RZeit = (RStart / LRunden)

                        ' RZeit is the average lap of one result: Gesamtzeit 1200000 over 10 laps
                        ' gives 120000, with the Double quotient rounded into the Long. TRB sums
                        ' these averages and TRC sums the best laps.
                        TRB = TRB + RZeit

                        Console.WriteLine("MRennzeit =  : " & RZeit & " " & ERow)
                        Console.WriteLine("QZeit1 =     : " & TRB & " " & ERow)

                        ' Add Rundenzeit (BesteZeit)
                        TRC = TRC + RRunden

                        ' TRA then gets half the sum of the three best and three last sectors:
                        ' best 30000, 40000, 50000 and last 31000, 41000, 51000 add up to 243000,
                        ' so 121500 is added.
                        Console.WriteLine("QZeit2 =     : " & TRB & " " & ERow)


                        ' Add Sektorzeiten
                        TRA = TRA + (Imp + Redur + RZeitS + bestZ1 + bestZ2 + bestZ3) / 2

                        Console.WriteLine("QZeit3 =     : " & TRB & " " & ERow)

                        ' Rennzahl berechnen

                        Rennen = Rennen + 1

                        Console.WriteLine("Anzahl =     : " & Rennen)

                    Else
                        ' Rejected results are counted so the Ungew column can show how many of
                        ' the driver's rows were left out.
                        RAnzahl = RAnzahl + 1
                    End If

                Next


                ' Fahrer ohne gültiges Rennen erhalten keinen Mittelwert
                If Rennen = 0 Then Continue For

                ' Durchschnittszeit Errechnen
                Select Case True

                    Case Form_Auswertung.Rbtn_Mittel1.Checked = True
                        ' A driver with no row that passes the check is skipped above, so Rennen
                        ' is never zero here.
                        ' If none of the three options is checked, the previous driver's value is
                        ' written again.
                        Durchschnittszeit = (TRB / Rennen)

                        Console.WriteLine("QZeitMittel =     : " & Durchschnittszeit)

                    ' Mode 2 averages the best laps: best laps 118000 and 120000 over two valid
                    ' results give 119000.
                    Case Form_Auswertung.Rbtn_Mittel2.Checked = True
                        Durchschnittszeit = (TRC / Rennen)

                    ' Mode 3 averages the halved sector sums: 121500 from the example above and
                    ' 122500 from a second result give 122000.
                    Case Form_Auswertung.Rbtn_Mittel3.Checked = True
                        Durchschnittszeit = (TRA / Rennen)

                End Select

                ' Schreiben der Daten in die Datenbank

                ' EindFahrer New Row in QMittelwert
                Dim TableR7 As DataRow = TableM1.NewRow

                ' Setting, DDatum, SteamID and the names come from the last row the inner loop
                ' read, whether that row passed the check or not.
                TableR7("Setting") = SName
                TableR7("DDatum") = SDatum
                TableR7("SteamID") = RSID
                TableR7("Name") = Name
                TableR7("Vorname") = Vorname
                TableR7("Mittelzeit") = Durchschnittszeit
                ' Mittelzeit keeps the number that QGesamtMittel averages; Mittelzeit2 holds the
                ' timeform text of the same value.
                TableR7("Mittelzeit2") = timeform(Durchschnittszeit)
                TableR7("QRennen") = QRennen
                ' The RAnzahl column receives Rennen, the count of used results, while Ungew
                ' receives the local RAnzahl, the count of rejected ones.
                TableR7("RAnzahl") = Rennen
                TableR7("Ungew") = RAnzahl

                TableM1.Rows.Add(TableR7)

            Next

            ' TableM1 was never filled, so this only inserts the new mean rows; earlier rows in
            ' TB_QMittelwert are not removed here.
            adapterM1.Update(TableM1)


        Catch

            ' Any error, for example a DBNull value that cannot convert to a String or Long, ends
            ' the whole run here without saving any driver.
            MessageBox.Show(My.Resources.Resources_Lang.errorevalu & "  QMittelwert", "ACC-ServerManager")

        End Try


    End Sub
    ' Ermittlung des Mittelwertes
    Public Sub QGesamtMittel()

        ' Averages each driver's TB_QMittelwert rows into one overall mean and inserts it into
        ' TB_QGesamtMittel together with the number of rows used. Unlike QMittelwert there is no
        ' Try, so an error goes to the caller and nothing is inserted.
        Dim adapterF1 As New DSet_AusWTableAdapters.EindFahrerTA
        Dim adapterM1 As New DSet_AusWTableAdapters.TB_QMittelwertTA
        Dim adapterMK As New DSet_AusWTableAdapters.TB_QGesamtMittelTA
        Dim TableF1 As New DSet_AusW.ABF_EindFahrerDataTable
        Dim TableM1 As New DSet_AusW.TB_QMittelwertDataTable
        Dim TableMK As New DSet_AusW.TB_QGesamtMittelDataTable

        ' End Ergebniss Grid Füllen
        ' Fill der Adapter

        adapterM1.Fill(TableM1)
        adapterF1.Fill(TableF1)

        'StartVariable
        Dim SID, Where2 As String
        Dim RFoundRows() As DataRow
        Dim Durchschnittszeit, RAnzahl As Long
        Dim ZAnzahl As Long
        ' ------------------------------------------------------------------------

        Dim Vorname, Name, SName, SDatum, RSID As String

        ' Alle Fahrer einlesen

        For Each newRow As DataRow In TableF1.Rows

            Dim Sort As String = "SteamID ASC"

            SID = newRow("SteamID")

            Console.WriteLine("Steam-ID = :" & SID)

            ' Quotes are doubled the same way as in QMittelwert so the ID stays a literal in the
            ' filter.
            Where2 = "SteamId = '" & Replace(SID, "'", "''") & "'"
            RFoundRows = TableM1.Select(Where2, Sort)
            ' Drivers without any mean get no overall row, which also keeps ZAnzahl from being
            ' zero below.
            If RFoundRows.Length = 0 Then Continue For

            RAnzahl = 0
            ZAnzahl = 0

            For ERow = 0 To (RFoundRows.Length - 1)

                ' Daten Einlesen 

                SName = RFoundRows(ERow).Item("Setting")
                SDatum = RFoundRows(ERow).Item("DDatum")
                RSID = RFoundRows(ERow).Item("SteamID")
                Name = RFoundRows(ERow).Item("Name")
                Vorname = RFoundRows(ERow).Item("Vorname")
                Durchschnittszeit = RFoundRows(ERow).Item("Mittelzeit")

                ' Zeit für Fahrer gesamt
                RAnzahl = RAnzahl + Durchschnittszeit
                ' RAnzahl is the running sum of means and ZAnzahl their count; the quotient is
                ' recomputed each pass and the value after the last row is the overall mean. Means
                ' 120000, 121000 and 122500 sum to 363500, and 363500 / 3 rounds to 121167 in the
                ' Long.
                ZAnzahl = ZAnzahl + 1

                ' Mittelwert ermitteln
                Durchschnittszeit = RAnzahl / ZAnzahl

            Next

            ' Datei eintragen in Tabelle
            Dim TableRC As DataRow = TableMK.NewRow

            ' A driver without rows is skipped above, so ZAnzahl is at least 1 here.
            TableRC("SteamID") = RSID
            ' Name and Vorname, like SteamID, come from the last selected row of the driver.
            TableRC("Name") = Name
            TableRC("Vorname") = Vorname
            TableRC("Mittelzeit") = Durchschnittszeit
            TableRC("Mittelzeit2") = timeform(Durchschnittszeit)
            ' Cupeinteilung only ranks drivers whose AnzQRennen is exactly 4, so this count
            ' decides who is placed into cups.
            TableRC("AnzQRennen") = ZAnzahl

            TableMK.Rows.Add(TableRC)

        Next

        ' Only the new rows in TableMK are inserted; earlier rows in TB_QGesamtMittel are not
        ' removed here.
        adapterMK.Update(TableMK)

    End Sub
    ' Cupeinteilung
    Public Sub Cupeinteilung()

        ' Variables

        Dim adapterMK As New DSet_AusWTableAdapters.TB_QGesamtMittelTA
        ' Takes drivers with exactly four qualifying means, uses the fastest mean plus offsets
        ' from the form as class limits, shows those limits in text boxes and inserts each driver
        ' into one of five cup tables by testing the mean against the limits in order.
        Dim TableMK As New DSet_AusW.TB_QGesamtMittelDataTable

        Dim adapterC1 As New DSet_AusWTableAdapters.TB_Cup_1TA
        Dim TableC1 As New DSet_AusW.TB_Cup_1DataTable

        Dim adapterC2 As New DSet_AusWTableAdapters.TB_Cup_2TA
        Dim TableC2 As New DSet_AusW.TB_Cup_2DataTable

        Dim adapterC3 As New DSet_AusWTableAdapters.TB_Cup_3TA
        Dim TableC3 As New DSet_AusW.TB_Cup_3DataTable

        Dim adapterC4 As New DSet_AusWTableAdapters.TB_Cup_4TA
        Dim TableC4 As New DSet_AusW.TB_Cup_4DataTable

        Dim adapterC5 As New DSet_AusWTableAdapters.TB_Cup_5TA
        Dim TableC5 As New DSet_AusW.TB_Cup_5DataTable


        Dim RFoundRows() As DataRow

        ' Cup 0 Fahrer Ermitteln

        ' Fill der Adapter Qualifyng Ergebnis

        adapterMK.Fill(TableMK)

        ' Fahrer ermittlung für CupEinsteller


        ' Filter
        Dim Sort As String
        Dim Where As String
        Dim Mittelz As Integer

        Sort = "Mittelzeit ASC"
        ' The test is equality, so drivers with three or five results are left out as well as
        ' those with fewer.
        Where = "AnzQRennen = 4"
        RFoundRows = TableMK.Select(Where, Sort)

        ' The rows are sorted by Mittelzeit ascending, so row 0 is the fastest driver and becomes
        ' the base for every class limit. If no driver has exactly four results, the array is
        ' empty, and no cups are assigned.
        If RFoundRows.Length = 0 Then Exit Sub
        Mittelz = RFoundRows(0).Item("Mittelzeit")
        ' ***********************

        Dim TProS, TProAMS, TAMS, TSilverS, TNationalS As Integer
        Dim TPro, TProAM, TAM, TSilver, TNational As Integer
        Dim TProT, TProAMT, TAMT, TSilverT, TNationalT As String


        ' The offsets come from numeric controls and are added to the fastest mean; they need to
        ' rise from ProAM to National for the cascade below to give distinct bands, since the
        ' first passing test wins.
        TProS = CInt(Form_Auswertung.Num_TimePRO.Value)
        TProAMS = CInt(Form_Auswertung.Num_TimeProAM.Value)
        TAMS = CInt(Form_Auswertung.Num_TimeAM.Value)
        TSilverS = CInt(Form_Auswertung.Num_TimeSilver.Value)
        TNationalS = CInt(Form_Auswertung.Num_TimeNational.Value)

        ' With Mittelz 100000 and offsets ProAM 1000, AM 2000, Silver 3000, National 4000, the
        ' limits become 101000, 102000, 103000 and 104000.
        TPro = (Mittelz + TProS)


        TProAM = (Mittelz + TProAMS)


        TAM = (Mittelz + TAMS)


        TSilver = (Mittelz + TSilverS)


        TNational = (Mittelz + TNationalS)


        ' Eintragen auf Auswertung 2

        Form_Auswertung.txt_TimePro.Text = TPro
        ' The limits are shown on the form; TPro is displayed but no test below uses it.
        Form_Auswertung.txt_TimeProAM.Text = TProAM
        Form_Auswertung.txt_AM.Text = TAM
        Form_Auswertung.txt_Silver.Text = TSilver
        Form_Auswertung.txt_National.Text = TNational

        Dim SName, SDatum, SID, Name, Vorname, Zeit As String
        Dim ZeitI As Integer


        ' Einlesen aller Cup 0 Fahrer

        For ERow = 0 To (RFoundRows.Length - 1)

            ' Daten Einlesen 

            SID = RFoundRows(ERow).Item("SteamID")
            Name = RFoundRows(ERow).Item("Name")
            Vorname = RFoundRows(ERow).Item("Vorname")
            ' Mittelzeit is read into an Integer and compared against each limit in turn; the
            ' first test it passes picks the cup.
            ZeitI = RFoundRows(ERow).Item("Mittelzeit")


            ' Mittelwert ermitteln

            Zeit = timeform(ZeitI)


            ' Check Fahrer


            If ZeitI < TProAM Then

                ' Datei in Tabelle
                Dim TableR As DataRow = TableC1.NewRow

                ' Below TProAM: cup P in table 1. With the limits above, 100500 lands here, and so
                ' does the fastest driver's own 100000.
                TableR("Cup") = "P"
                TableR("SteamID") = SID
                TableR("SName") = Name
                TableR("SVorname") = Vorname
                TableR("SGMittel1") = ZeitI
                TableR("SGMittel2") = Zeit

                TableC1.Rows.Add(TableR)

            Else

                If ZeitI < TAM Then

                    ' Datei in Tabelle
                    Dim TableR As DataRow = TableC2.NewRow

                    ' From TProAM up to below TAM: cup PA, e.g. 101500.
                    TableR("Cup") = "PA"
                    TableR("SteamID") = SID
                    TableR("SName") = Name
                    TableR("SVorname") = Vorname
                    TableR("SGMittel1") = ZeitI
                    TableR("SGMittel2") = Zeit

                    TableC2.Rows.Add(TableR)

                Else

                    If ZeitI < TSilver Then

                        ' Datei in Tabelle
                        Dim TableR As DataRow = TableC3.NewRow

                        ' Up to below TSilver: cup A, e.g. 102999.
                        TableR("Cup") = "A"
                        TableR("SteamID") = SID
                        TableR("SName") = Name
                        TableR("SVorname") = Vorname
                        TableR("SGMittel1") = ZeitI
                        TableR("SGMittel2") = Zeit

                        TableC3.Rows.Add(TableR)

                    Else

                        If ZeitI < TNational Then


                            ' Datei in Tabelle
                            Dim TableR As DataRow = TableC4.NewRow

                            ' Up to below TNational: cup S, e.g. 103500.
                            TableR("Cup") = "S"
                            TableR("SteamID") = SID
                            TableR("SName") = Name
                            TableR("SVorname") = Vorname
                            TableR("SGMittel1") = ZeitI
                            TableR("SGMittel2") = Zeit

                            TableC4.Rows.Add(TableR)

                        Else

                            ' Every row reaching this branch already failed ZeitI < TNational, so
                            ' this test holds and the rest go to cup N, e.g. 104000.
                            If ZeitI >= TNational Then

                                ' Datei in Tabelle
                                Dim TableR As DataRow = TableC5.NewRow

                                TableR("Cup") = "N"
                                TableR("SteamID") = SID
                                TableR("SName") = Name
                                TableR("SVorname") = Vorname
                                TableR("SGMittel1") = ZeitI
                                TableR("SGMittel2") = Zeit

                                TableC5.Rows.Add(TableR)

                            End If

                        End If

                    End If

                End If

            End If

        Next

        ' Tabellen updaten

        adapterC1.Update(TableC1)
        ' Each cup table has its own adapter; only the rows added in this call are inserted, and
        ' none of the five tables is emptied here first.
        adapterC2.Update(TableC2)
        adapterC3.Update(TableC3)
        adapterC4.Update(TableC4)
        adapterC5.Update(TableC5)

    End Sub
    ' Umformung Track 
    Public Function TrackToName(ByVal trackname As String) As String


        ' Maps a display name, with or without year, to its lowercase underscore id. A name that
        ' matches no Case leaves the result at Nothing, since there is no Case Else.
        Select Case trackname

            Case "Nürburgring"
                TrackToName = "nurburgring"

            Case "Misano"
                TrackToName = "misano"

            Case "Paul Ricard"
                TrackToName = "paul_ricard"

            Case "Hungaroring"
                TrackToName = "hungaroring"

            Case "Zolder"
                TrackToName = "zolder"

            Case "Monza"
                TrackToName = "monza"

            Case "Spa"
                TrackToName = "spa"

            Case "Silverstone"
                TrackToName = "silverstone"

            Case "Brands Hatch"
                TrackToName = "brands_hatch"

            Case "Barcelona"
                TrackToName = "barcelona"

            Case "Zandvoort"
                TrackToName = "zandvoort"

            ' Year variants are separate ids: "Spa 2019" gives "spa_2019", not "spa".
            Case "Nürburgring 2019"
                TrackToName = "nurburgring_2019"

            Case "Misano 2019"
                TrackToName = "misano_2019"

            Case "Paul Ricard 2019"
                TrackToName = "paul_ricard_2019"

            Case "Hungaroring 2019"
                TrackToName = "hungaroring_2019"

            Case "Zolder 2019"
                TrackToName = "zolder_2019"

            Case "Monza 2019"
                TrackToName = "monza_2019"

            Case "Spa 2019"
                TrackToName = "spa_2019"

            Case "Silverstone 2019"
                TrackToName = "silverstone_2019"

            Case "Brands Hatch 2019"
                TrackToName = "brands_hatch_2019"

            Case "Barcelona 2019"
                TrackToName = "barcelona_2019"

            Case "Zandvoort 2019"
                TrackToName = "zandvoort_2019"

            Case "Kyalami 2019"
                TrackToName = "kyalami_2019"

            Case "Mount Panorama 2019"
                TrackToName = "mount_panorama_2019"

            Case "Suzuka 2019"
                TrackToName = "suzuka_2019"

            Case "Laguna Seca 2019"
                TrackToName = "laguna_seca_2019"

            Case "Oulton Park 2019"
                TrackToName = "oulton_park_2019"

            Case "Donington 2019"
                TrackToName = "donington_2019"

            Case "Snetterton 2019"
                TrackToName = "snetterton_2019"

            Case "Kyalami 2020"
                TrackToName = "kyalami_2020"

            Case "Mount Panorama 2020"
                TrackToName = "mount_panorama_2020"

            Case "Suzuka 2020"
                TrackToName = "suzuka_2020"

            Case "Laguna Seca 2020"
                TrackToName = "laguna_seca_2020"

            Case "Oulton Park 2020"
                TrackToName = "oulton_park_2020"

            Case "Donington 2020"
                TrackToName = "donington_2020"

            Case "Snetterton 2020"
                TrackToName = "snetterton_2020"

        End Select

    End Function
    Public Function NameToTrack(ByVal Trackname As String) As String

        ' Reverse of TrackToName: each id listed there maps back to the same display name here,
        ' and an unknown id gives Nothing.
        Select Case Trackname

            Case "nurburgring"
                NameToTrack = "Nürburgring"

            Case "misano"
                NameToTrack = "Misano"

            Case "paul_ricard"
                NameToTrack = "Paul Ricard"

            Case "hungaroring"
                NameToTrack = "Hungaroring"

            Case "zolder"
                NameToTrack = "Zolder"

            Case "monza"
                NameToTrack = "Monza"

            Case "spa"
                NameToTrack = "Spa"

            Case "silverstone"
                NameToTrack = "Silverstone"

            Case "brands_hatch"
                NameToTrack = "Brands Hatch"

            Case "barcelona"
                NameToTrack = "Barcelona"

            Case "zandvoort"
                NameToTrack = "Zandvoort"

            Case "nurburgring_2019"
                NameToTrack = "Nürburgring 2019"

            Case "misano_2019"
                NameToTrack = "Misano 2019"

            Case "paul_ricard_2019"
                NameToTrack = "Paul Ricard 2019"

            Case "hungaroring_2019"
                NameToTrack = "Hungaroring 2019"

            Case "zolder_2019"
                NameToTrack = "Zolder 2019"

            Case "monza_2019"
                NameToTrack = "Monza 2019"

            Case "spa_2019"
                NameToTrack = "Spa 2019"

            Case "silverstone_2019"
                NameToTrack = "Silverstone 2019"

            Case "brands_hatch_2019"
                NameToTrack = "Brands Hatch 2019"

            Case "barcelona_2019"
                NameToTrack = "Barcelona 2019"

            Case "zandvoort_2019"
                NameToTrack = "Zandvoort 2019"

            Case "kyalami_2019"
                NameToTrack = "Kyalami 2019"

            Case "mount_panorama_2019"
                NameToTrack = "Mount Panorama 2019"

            Case "suzuka_2019"
                NameToTrack = "Suzuka 2019"

            Case "laguna_seca_2019"
                NameToTrack = "Laguna Seca 2019"

            Case "oulton_park_2019"
                NameToTrack = "Oulton Park 2019"

            Case "donington_2019"
                NameToTrack = "Donington 2019"

            Case "snetterton_2019"
                NameToTrack = "Snetterton 2019"

            Case "kyalami_2020"
                NameToTrack = "Kyalami 2020"

            Case "mount_panorama_2020"
                NameToTrack = "Mount Panorama 2020"

            Case "suzuka_2020"
                NameToTrack = "Suzuka 2020"

            Case "laguna_seca_2020"
                NameToTrack = "Laguna Seca 2020"

            Case "oulton_park_2020"
                NameToTrack = "Oulton Park 2020"

            Case "donington_2020"
                NameToTrack = "Donington 2020"

            Case "snetterton_2020"
                NameToTrack = "Snetterton 2020"

        End Select

    End Function

    ' Tracknamen für Image Bezeichnung anpassen

    Public Function TrackImageName(ByVal Track As String) As String

        ' Collapses the bare, _2019 and _2020 ids of a track to one image key; anything unlisted
        ' gives the text "Fail" rather than Nothing.
        Select Case Track

            Case "spa"
                TrackImageName = "Spa"

            Case "spa_2019"
                TrackImageName = "Spa"

            Case "spa_2020"
                TrackImageName = "Spa"

            Case "nurburgring"
                TrackImageName = "Nurburgring"
            Case "nurburgring_2019"
                TrackImageName = "Nurburgring"
            Case "nurburgring_2020"
                TrackImageName = "Nurburgring"

            Case "misano"
                TrackImageName = "Misano"
            Case "misano_2019"
                TrackImageName = "Misano"
            Case "misano_2020"
                TrackImageName = "Misano"

            Case "monza"
                TrackImageName = "Monza"
            Case "monza_2019"
                TrackImageName = "Monza"
            Case "monza_2020"
                TrackImageName = "Monza"

            Case "zolder"
                TrackImageName = "Zolder"
            Case "zolder_2019"
                TrackImageName = "Zolder"
            Case "zolder_2020"
                TrackImageName = "Zolder"

            Case "brands_hatch"
                TrackImageName = "Brands_Hatch"
            Case "brands_hatch_2019"
                TrackImageName = "Brands_Hatch"
            Case "brands_hatch_2020"
                TrackImageName = "Brands_Hatch"

            Case "silverstone"
                TrackImageName = "Silverstone"
            Case "silverstone_2019"
                TrackImageName = "Silverstone"
            Case "silverstone_2020"
                TrackImageName = "Silverstone"

            Case "paul_ricard"
                TrackImageName = "Paul_Ricard"
            Case "paul_ricard_2019"
                TrackImageName = "Paul_Ricard"
            Case "paul_ricard_2020"
                TrackImageName = "Paul_Ricard"

            Case "barcelona"
                TrackImageName = "Barcelona"
            Case "barcelona_2019"
                TrackImageName = "Barcelona"
            Case "barcelona_2020"
                TrackImageName = "Barcelona"

            Case "hungaroring"
                TrackImageName = "Hungaroring"
            Case "hungaroring_2019"
                TrackImageName = "Hungaroring"
            Case "hungaroring_2020"
                TrackImageName = "Hungaroring"

            Case "zandvoort"
                TrackImageName = "Zandvoort"
            Case "zandvoort_2019"
                TrackImageName = "Zandvoort"
            Case "zandvoort_2020"
                TrackImageName = "Zandvoort"

            Case "kyalami"
                TrackImageName = "Kyalami"
            Case "kyalami_2019"
                TrackImageName = "Kyalami"
            Case "kyalami_2020"
                TrackImageName = "Kyalami"

            Case "mount_panorama"
                TrackImageName = "Mount_Panorama"
            Case "mount_panorama_2019"
                TrackImageName = "Mount_Panorama"
            Case "mount_panorama_2020"
                TrackImageName = "Mount_Panorama"

            Case "suzuka"
                TrackImageName = "Suzuka"
            Case "suzuka_2019"
                TrackImageName = "Suzuka"
            Case "suzuka_2020"
                TrackImageName = "Suzuka"

            Case "laguna_seca"
                TrackImageName = "Laguna_Seca"
            Case "laguna_seca_2019"
                TrackImageName = "Laguna_Seca"
            Case "laguna_seca_2020"
                TrackImageName = "Laguna_Seca"

            ' Not every track has all three variants: imola has no _2019 case, and oulton_park,
            ' donington and snetterton have no bare case, so those ids give "Fail".
            Case "imola"
                TrackImageName = "Imola"
            Case "imola_2020"
                TrackImageName = "Imola"

            Case "oulton_park_2019"
                TrackImageName = "Oulton_Park"
            Case "oulton_park_2020"
                TrackImageName = "Oulton_Park"

            Case "donington_2019"
                TrackImageName = "Donington_Park"
            Case "donington_2020"
                TrackImageName = "Donington_Park"

            Case "snetterton_2019"
                TrackImageName = "Snetterton"
            Case "snetterton_2020"
                TrackImageName = "Snetterton"

            Case Else
                TrackImageName = "Fail"

        End Select

    End Function

    ' Umformung Track 
    Public Function ACCTrackName(ByVal Track As String) As String

        ' Returns the track's display name without its year, so the variant is lost: "spa_2019"
        ' gives "Spa", and TrackToName("Spa") gives "spa". Names such as "Donington Park" or
        ' "Snetterton 300" are not keys of TrackToName at all.
        Select Case Track

            Case "spa"
                ACCTrackName = "Spa"

            Case "spa_2019"
                ACCTrackName = "Spa"

            Case "spa_2020"
                ACCTrackName = "Spa"

            Case "nurburgring"
                ACCTrackName = "Nürburgring"
            Case "nurburgring_2019"
                ACCTrackName = "Nürburgring"
            Case "nurburgring_2020"
                ACCTrackName = "Nürburgring"

            Case "misano"
                ACCTrackName = "Misano"
            Case "misano_2019"
                ACCTrackName = "Misano"
            Case "misano_2020"
                ACCTrackName = "Misano"

            Case "monza"
                ACCTrackName = "Monza"
            Case "monza_2019"
                ACCTrackName = "Monza"
            Case "monza_2020"
                ACCTrackName = "Monza"

            Case "zolder"
                ACCTrackName = "Zolder"
            Case "zolder_2019"
                ACCTrackName = "Zolder"
            Case "zolder_2020"
                ACCTrackName = "Zolder"

            Case "brands_hatch"
                ACCTrackName = "Brands Hatch"
            Case "brands_hatch_2019"
                ACCTrackName = "Brands Hatch"
            Case "brands_hatch_2020"
                ACCTrackName = "Brands Hatch"

            Case "silverstone"
                ACCTrackName = "Silverstone"
            Case "silverstone_2019"
                ACCTrackName = "Silverstone"
            Case "silverstone_2020"
                ACCTrackName = "Silverstone"

            Case "paul_ricard"
                ACCTrackName = "Paul Ricard"
            Case "paul_ricard_2019"
                ACCTrackName = "Paul Ricard"
            Case "paul_ricard_2020"
                ACCTrackName = "Paul Ricard"

            Case "barcelona"
                ACCTrackName = "Barcelona"
            Case "barcelona_2019"
                ACCTrackName = "Barcelona"
            Case "barcelona_2020"
                ACCTrackName = "Barcelona"

            Case "hungaroring"
                ACCTrackName = "Hungaroring"
            Case "hungaroring_2019"
                ACCTrackName = "Hungaroring"
            Case "hungaroring_2020"
                ACCTrackName = "Hungaroring"

            Case "zandvoort"
                ACCTrackName = "Zandvoort"
            Case "zandvoort_2019"
                ACCTrackName = "Zandvoort"
            Case "zandvoort_2020"
                ACCTrackName = "Zandvoort"

            Case "kyalami"
                ACCTrackName = "Kyalami"
            Case "kyalami_2019"
                ACCTrackName = "Kyalami"
            Case "kyalami_2020"
                ACCTrackName = "Kyalami"

            Case "mount_panorama"
                ACCTrackName = "Mount Panorama"
            Case "mount_panorama_2019"
                ACCTrackName = "Mount Panorama"
            Case "mount_panorama_2020"
                ACCTrackName = "Mount Panorama"

            Case "suzuka"
                ACCTrackName = "Suzuka"
            Case "suzuka_2019"
                ACCTrackName = "Suzuka"
            Case "suzuka_2020"
                ACCTrackName = "Suzuka"

            Case "laguna_seca"
                ACCTrackName = "Laguna Seca"
            Case "laguna_seca_2019"
                ACCTrackName = "Laguna Seca"
            Case "laguna_seca_2020"
                ACCTrackName = "Laguna Seca"

            Case "imola"
                ACCTrackName = "Imola"
            Case "imola_2020"
                ACCTrackName = "Imola"

            Case "oulton_park_2019"
                ACCTrackName = "Oulton Park"
            Case "oulton_park_2020"
                ACCTrackName = "Oulton Park"

            Case "donington_2019"
                ACCTrackName = "Donington Park"
            Case "donington_2020"
                ACCTrackName = "Donington Park"

            Case "snetterton_2019"
                ACCTrackName = "Snetterton 300"
            Case "snetterton_2020"
                ACCTrackName = "Snetterton 300"

            Case Else
                ACCTrackName = "Fail"

        End Select

    End Function


    ' Ermittlung des Session Namens
    Public Function SessionName(ByVal Index As String) As String

        ' Only the first character of Index decides: "Q" or "4" means qualifying, "R" or "1" race,
        ' "P", "F" or "0" practice. An empty Index gives "-".
        Select Case Left(Index, 1)

            Case "P", "F", "0"
                SessionName = My.Resources.Resources_Lang.practice
            Case "Q", "4"
                SessionName = My.Resources.Resources_Lang.qualifying
            Case "R", "1"
                SessionName = My.Resources.Resources_Lang.race

            Case Else
                SessionName = "-"
        End Select

    End Function
    Public Function WeekendName(ByVal WIndex As Integer) As String

        ' 1 to 3 map to the three localized day names; 0, negatives and anything above 3 give "-".
        Select Case WIndex
            Case 1
                WeekendName = My.Resources.Resources_Lang.friday
            Case 2
                WeekendName = My.Resources.Resources_Lang.saturday
            Case 3
                WeekendName = My.Resources.Resources_Lang.sunday
            Case Else
                WeekendName = "-"
        End Select

    End Function
    Public Function WetSession(ByVal WIndex As Integer) As String

        ' 0 gives the dry label and 1 the wet label; any other value gives "-".
        Select Case WIndex
            Case 0
                WetSession = My.Resources.Resources_Lang.Lapdry
            Case 1
                WetSession = My.Resources.Resources_Lang.Lapwet
            Case Else
                WetSession = "-"
        End Select

    End Function

End Module
End Namespace
