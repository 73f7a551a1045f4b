' Turns race result files into cup classes. Leaderboard JSON files are loaded into a result table,
' averaged per driver and session, averaged again across sessions, and finally sorted into five
' cups relative to the fastest mean. Each stage reads what the previous one wrote through typed
' table adapters of DSet_AusW, so QEGridFuellen (once per file), QMittelwert, QGesamtMittel and
' Cupeinteilung must run in that order. The minimum lap count, the averaging method and the cup
' margins are read straight from controls on Form_Auswertung at the moment each stage runs. The
' remaining functions convert between track identifiers, session codes and display texts, and
' check dotted four-part addresses.
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json

Namespace AccServerManagerVX
Module Module_Auswertung

    ''' <summary>
    ''' Fills Comb_Settings with the names of the direct subfolders of GlobSettingPfad. With an
    ''' empty path the list is left as it was, while a path that does not exist makes GetDirectories
    ''' throw, which is not caught here.
    ''' </summary>
    Public Sub DirListSettings()
        Dim startPath As String = GlobSettingPfad
        If startPath <> "" Then
            Form_Auswertung.Comb_Settings.Items.Clear()
            Dim di As New IO.DirectoryInfo(startPath)
            Dim aryDi As IO.DirectoryInfo() = di.GetDirectories
            ' Only folder names, not full paths, are stored, so a selected item is a bare name
            ' that has to be combined with GlobSettingPfad again to be used as a path.
            Form_Auswertung.Comb_Settings.Items.AddRange(aryDi.Select(Function(d) d.Name).ToArray())
        End If
    End Sub

    ''' <summary>
    ''' Loads one leaderboard JSON file and adds one row per qualifying line to the result table
    ''' behind QErgebnisTA, tagged with SettingName and a date text cut from the file path.
    ''' QMittelwert later reads these rows per driver.
    ''' </summary>
    Public Sub QEGridFuellen(ByVal DateiName As String, ByVal SettingName As String)

        Dim Leaderboarddata As New leaderboard
        Dim Endzeit As Integer
        Dim AnzZeilen As Integer
        Dim stArray(7, 0) As String
        Dim StreamWrite As StreamWriter

        If Form_ELVerwaltung.DSet_EList Is Nothing Then

        End If

        Dim enc_uni As Encoding = Encoding.Unicode
        Dim enc_asc As Encoding = Encoding.ASCII
        Dim enc_utf8 As Encoding = Encoding.UTF8
        ' The leaderboard grid's table is emptied before the file is read, so it is also empty
        ' when reading then fails.
        Form_Leaderboard.DSet_EntryList.Tables("DataLeaderB").Clear()

        'json-file into grid
        Dim DateiNamePath As String = DateiName

        Try
            ' The whole file is read as UTF-16 text (Encoding.Unicode). A parse error, a missing
            ' file, or a missing sessionResult or line list all end in the Catch, so the user sees
            ' one message and nothing is written to the result table.
            Leaderboarddata = JsonConvert.DeserializeObject(Of leaderboard)(File.ReadAllText(DateiNamePath, enc_uni))
            AnzZeilen = Leaderboarddata.sessionResult.leaderBoardLines.Count

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.leaderboarderror, "ACC-ServerManager")
            Exit Sub
        End Try

        ' A new, empty typed table collects only new rows, so the Update at the end inserts them
        ' and leaves rows stored by earlier files untouched.
        Dim myCmd1 As New DSet_AusWTableAdapters.QErgebnisTA
        Dim DSet As New DSet_AusW.TB_QErgebnisDataTable

        Try
            DSet.Clear()
        Catch ex As System.Data.DataException
            Console.WriteLine("Exception of type {0} occurred.", ex.GetType().ToString())
        End Try


        Dim AnzZeile As Integer = 0
        Dim Setting As String
        Dim DateiDatum As String
        Setting = SettingName
        Dim Stelle As Integer
        ' The date text is the 13 characters that end seven characters before the end of the path.
        ' For a 60-character path Stelle is 41 and characters 41 to 53 are taken. Mid needs a
        ' start of at least 1, so the path must have at least 20 characters.
        Stelle = (Len(DateiNamePath) - 19)
        DateiDatum = Mid(DateiNamePath, Stelle, 13)

        Dim MinRunden As Integer
        Dim GesRunden As Integer
        ' The lap minimum is three below the form's lap count: with Num_Lap at 10 a line needs at
        ' least 7 laps to be kept. QMittelwert applies the same minimum again when averaging.
        MinRunden = Form_Auswertung.Num_Lap.Value - 3

        For i = 0 To (AnzZeilen - 1)
            GesRunden = Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lapCount

            ' A line is kept only when its total time is at most 24000000 and it reaches the lap
            ' minimum. And does not short-circuit, so both parts are evaluated. Skipped lines
            ' leave no trace in the table.
            If Leaderboarddata.sessionResult.leaderBoardLines(i).timing.totalTime <= 24000000 And GesRunden >= MinRunden Then
                AnzZeile = AnzZeile + 1
                Dim dRow As DataRow = DSet.NewRow
                dRow("Setting") = Setting
                dRow("DDatum") = DateiDatum

                dRow("SteamID") = (Leaderboarddata.sessionResult.leaderBoardLines(i).currentDriver.playerId)
                dRow("Name") = (Leaderboarddata.sessionResult.leaderBoardLines(i).currentDriver.lastName)
                dRow("Vorname") = (Leaderboarddata.sessionResult.leaderBoardLines(i).currentDriver.firstName)
                dRow("Rundenzeit") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.bestLap)
                dRow("Gesamtzeit") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.totalTime)
                dRow("Runden") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lapCount)

                ' Sector columns are filled only when exactly three split values exist. Any other
                ' count, including none, stores zeros for all three, and QMittelwert then adds
                ' those zeros into the sector-based time.
                If Leaderboarddata.sessionResult.leaderBoardLines(i).timing.bestSplits.Count = 3 Then
                    dRow("BestSektor1") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.bestSplits(0))
                    dRow("BestSektor2") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.bestSplits(1))
                    dRow("BestSektor3") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.bestSplits(2))
                Else
                    dRow("BestSektor1") = 0
                    dRow("BestSektor2") = 0
                    dRow("BestSektor3") = 0
                End If

                If Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lastSplits.Count = 3 Then
                    dRow("LastSektor1") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lastSplits(0))
                    dRow("LastSektor2") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lastSplits(1))
                    dRow("LastSektor3") = (Leaderboarddata.sessionResult.leaderBoardLines(i).timing.lastSplits(2))
                Else
                    dRow("LastSektor1") = 0
                    dRow("LastSektor2") = 0
                    dRow("LastSektor3") = 0
                End If

                DSet.Rows.Add(dRow)
            End If
        Next
        ' Writes all collected rows in one call. If no line passed the filter, the table is empty
        ' and nothing is inserted.
        myCmd1.Update(DSet)
    End Sub 'Ende Sub-QEGridFuellen

    ''' <summary>
    ''' Second stage: for every driver row from EindFahrerTA it gathers that driver's stored
    ''' results, filters them again, sums three kinds of time and writes one row with the chosen
    ''' mean to the table behind TB_QMittelwertTA.
    ''' </summary>
    Public Sub QMittelwert()
        Dim myCmd1 As New DSet_AusWTableAdapters.QErgebnisTA
        Dim myCmd2 As New DSet_AusWTableAdapters.EindFahrerTA
        Dim myCmd3 As New DSet_AusWTableAdapters.TB_QMittelwertTA

        Dim dSet1 As New DSet_AusW.ABF_EindFahrerDataTable
        Dim dSet2 As New DSet_AusW.TB_QErgebnisDataTable
        Dim dSet3 As New DSet_AusW.TB_QMittelwertDataTable

        ' Both tables are loaded completely into memory. The per-driver search below runs on dSet2
        ' with DataTable.Select rather than against the database.
        myCmd1.Fill(dSet2)
        myCmd2.Fill(dSet1)

        Try

            For Each zeile As DataRow In dSet1.Rows

                Dim gefunden As Boolean = True

                Dim Sortierung As String
                Dim Suchbegriff As String
                Dim Suchfeld As String
                Dim SteamID As String
                Dim SteamID2 As String
                Dim SName As String
                Dim Setting As String
                Dim Name As String
                Dim VName As String
                Dim MRennzeit As Long
                Dim Rundenzeit As Long
                Dim DateiDatum As String
                Dim RSektor1 As Long
                Dim RSektor2 As Long
                Dim RSektor3 As Long


                Dim BSektor1 As Integer
                Dim BSektor2 As Integer
                Dim BSektor3 As Integer
                Dim LSektor1 As Integer
                Dim LSektor2 As Integer
                Dim LSektor3 As Integer
                Dim Uebrig As Integer
                Dim QZeit1 As Long
                Dim QZeit2 As Long
                Dim QZeit3 As Long
                Dim QZeitMittel As Long
                Dim QRennen As Integer
                Dim QAnzahl As Integer
                Dim Gesamtzeit As Integer
                Dim Runden As Integer
                Dim GesamtRunden As Integer

                'Prüfung, welche Rennen berücksichtigt werden
                If gefunden = Form_Auswertung.Rbtn_QResult1.Checked Then
                    ' gefunden is True, so each test simply asks whether that option is checked.
                    ' The first checked option sets QRennen, which is only stored in the summary
                    ' row.
                    QRennen = 1
                ElseIf gefunden = Form_Auswertung.Rbtn_QResult2.Checked Then
                    QRennen = 2
                ElseIf gefunden = Form_Auswertung.Rbtn_QResult3.Checked Then
                    QRennen = 3
                ElseIf gefunden = Form_Auswertung.Rbtn_QResult4.Checked Then
                    QRennen = 4
                ElseIf gefunden = Form_Auswertung.Rbtn_QResult5.Checked Then
                    QRennen = 5
                End If

                Console.WriteLine("-----------------------------------------------")

                Sortierung = "SteamID ASC"
                SteamID2 = zeile("SteamID")
                Name = zeile("Name")

                Console.WriteLine("Steam-ID = : " & SteamID2)
                Console.WriteLine("Name =     : " & Name)

                ' Single quotes in the ID are doubled so the value stays a single string literal
                ' inside the Select filter expression.
                Suchfeld = "SteamId = '" & Replace(SteamID2, "'", "''") & "'"
                Dim werte() As DataRow = dSet2.Select(Suchfeld, Sortierung)

                Dim GRennen As Integer = 0
                Dim gAnzahl As Long = 0
                Dim gSUMMEZeit1 As Long = 0
                Dim gSUMMEZeit2 As Long = 0
                Dim gSUMMEZeit3 As Long = 0
                Dim gUngew As Integer = 0

                ' GRennen counts every stored row of the driver before the lap filter and is only
                ' logged.
                GRennen = werte.Length
                Console.WriteLine("GRennen =  : " & GRennen)
                Console.WriteLine("-------------------------")

                For i As Integer = 0 To (werte.Length - 1)

                    ' These values are read before the filter, so the summary row later takes
                    ' Setting, DDatum, names and ID from the driver's last matched row, whether or
                    ' not that row passed.
                    Setting = werte(i).Item("Setting")
                    DateiDatum = werte(i).Item("DDatum")
                    SteamID = werte(i).Item("SteamID")

                    Name = werte(i).Item("Name")
                    VName = werte(i).Item("Vorname")
                    Rundenzeit = werte(i).Item("Rundenzeit")
                    Gesamtzeit = werte(i).Item("Gesamtzeit")
                    Runden = werte(i).Item("Runden")


                    BSektor1 = werte(i).Item("BestSektor1")
                    BSektor2 = werte(i).Item("BestSektor2")
                    BSektor3 = werte(i).Item("BestSektor3")
                    LSektor1 = werte(i).Item("LastSektor1")
                    LSektor2 = werte(i).Item("LastSektor2")
                    LSektor3 = werte(i).Item("LastSektor3")

                    Dim MinRunden As Integer
                    Dim GesRunden As Integer
                    MinRunden = Form_Auswertung.Num_Lap.Value - 3

                    ' Rows whose best lap exceeds 240000, or that fall short of the lap minimum,
                    ' are counted in gUngew instead of being averaged.
                    If Rundenzeit <= 240000 And Runden >= MinRunden Then

                        ' Dividing integers with / gives a Double that is rounded when stored in
                        ' the Long. A Gesamtzeit of 600000 over 7 laps is 85714.29 and becomes
                        ' 85714.
                        MRennzeit = Gesamtzeit / Runden

                        gSUMMEZeit1 = gSUMMEZeit1 + MRennzeit
                        Console.WriteLine("MRennzeit =  : " & MRennzeit & " " & i)

                        Console.WriteLine("QZeit1 =     : " & gSUMMEZeit1 & " " & i)
                        gSUMMEZeit2 = gSUMMEZeit2 + Rundenzeit
                        Console.WriteLine("QZeit2 =     : " & gSUMMEZeit1 & " " & i)

                        ' The six sector values are averaged as two laps. Best sectors
                        ' 30000+40000+35000 and last sectors 31000+41000+36000 add up to 213000,
                        ' which is halved to 106500.
                        gSUMMEZeit3 = gSUMMEZeit3 + (BSektor1 + BSektor2 + BSektor3 + LSektor1 + LSektor2 + LSektor3) / 2
                        Console.WriteLine("QZeit3 =     : " & gSUMMEZeit1 & " " & i)

                        ' This counts the rows used for this driver. It is the
                        ' divisor for all three means below.
                        gAnzahl = gAnzahl + 1
                        Console.WriteLine("Anzahl =     : " & gAnzahl)

                    Else
                        gUngew = gUngew + 1
                    End If
                Next
                ' The selected option decides which sum becomes the driver's mean: mean lap time
                ' over the session, best lap, or the sector-based time. If no row of the driver
                ' passed the filter, the count is zero and the driver gets no summary row.
                If gAnzahl = 0 Then Continue For
                If gefunden = Form_Auswertung.Rbtn_Mittel1.Checked Then
                    ' The mean is rounded to a whole value on assignment: a sum of 255001 over 3
                    ' rows gives 85000.
                    QZeitMittel = gSUMMEZeit1 / gAnzahl
                    Console.WriteLine("QZeitMittel =     : " & QZeitMittel)
                ElseIf gefunden = Form_Auswertung.Rbtn_Mittel2.Checked Then
                    QZeitMittel = gSUMMEZeit2 / gAnzahl
                ElseIf gefunden = Form_Auswertung.Rbtn_Mittel3.Checked Then
                    QZeitMittel = gSUMMEZeit3 / gAnzahl
                End If

                Dim dRow3 As DataRow = dSet3.NewRow

                dRow3("Setting") = Setting
                dRow3("DDatum") = DateiDatum
                dRow3("SteamID") = SteamID
                dRow3("Name") = Name
                dRow3("Vorname") = VName
                ' Mittelzeit keeps the number for later averaging and sorting, while Mittelzeit2
                ' holds the same value as text formatted by timeform.
                dRow3("Mittelzeit") = QZeitMittel
                dRow3("Mittelzeit2") = timeform(QZeitMittel)
                dRow3("QRennen") = QRennen
                dRow3("RAnzahl") = gAnzahl
                dRow3("Ungew") = gUngew
                dSet3.Rows.Add(dRow3)

            Next

            ' Update sits inside the Try, so an error while processing any driver drops the whole
            ' batch and no summary row is saved.
            myCmd3.Update(dSet3)

        Catch ex As Exception
            ' The message adds the method name to the localized error text, so the user can tell
            ' which stage failed.
            MessageBox.Show(My.Resources.Resources_Lang.errorevalu & "  QMittelwert", "ACC-ServerManager")
        End Try

    End Sub 'Ende Sub-QMittelwert

    ''' <summary>
    ''' Third stage: averages each driver's per-session means from TB_QMittelwert into one overall
    ''' mean. It stores that mean, together with the number of sessions used, in the table behind
    ''' TB_QGesamtMittelTA.
    ''' </summary>
    Public Sub QGesamtMittel()


        Dim myCmd1 As New DSet_AusWTableAdapters.EindFahrerTA
        Dim myCmd2 As New DSet_AusWTableAdapters.TB_QMittelwertTA
        Dim myCmd3 As New DSet_AusWTableAdapters.TB_QGesamtMittelTA

        Dim dSet1 As New DSet_AusW.ABF_EindFahrerDataTable
        Dim dSet2 As New DSet_AusW.TB_QMittelwertDataTable
        Dim dSet3 As New DSet_AusW.TB_QGesamtMittelDataTable

        myCmd2.Fill(dSet2)
        myCmd1.Fill(dSet1)

        For Each zeile As DataRow In dSet1.Rows 'For Each Fahrer

            Dim Sortierung As String
            Dim Suchfeld As String
            Dim SteamID As String
            Dim SteamID2 As String
            Dim Name As String
            Dim Name2 As String
            Dim VName As String
            Dim Setting As String
            Dim DDatum As String
            Dim Mittelzeit As Long
            Dim gRennen As Long
            Dim gSUMMEZeit1 As Long = 0
            Dim AnzahlR As Long = 0
            Dim gMittelzeit As Long
            Dim QRennen As Integer

            Sortierung = "SteamID ASC"
            SteamID = zeile("SteamID")

            Console.WriteLine("Steam-ID = :" & SteamID)

            Suchfeld = "SteamId = '" & Replace(SteamID, "'", "''") & "'"
            Dim werte() As DataRow = dSet2.Select(Suchfeld, Sortierung)
            ' A driver without any averaged result (QMittelwert skips him) gets no summary row.
            If werte.Length = 0 Then Continue For

            For i As Integer = 0 To (werte.Length - 1) 'For Each Rennen

                Setting = werte(i).Item("Setting")
                DDatum = werte(i).Item("DDatum")
                SteamID2 = werte(i).Item("SteamID")
                Name = werte(i).Item("Name")
                VName = werte(i).Item("Vorname")
                Mittelzeit = werte(i).Item("Mittelzeit")

                gSUMMEZeit1 = gSUMMEZeit1 + Mittelzeit
                AnzahlR = AnzahlR + 1

                ' The running mean is recomputed on each pass, so after the loop it equals the
                ' mean of all rows. For example, 85000 and 86000 give 171000 / 2 = 85500, rounded
                ' on assignment to the Long.
                gMittelzeit = gSUMMEZeit1 / AnzahlR

            Next

            Dim dRow3 As DataRow = dSet3.NewRow
            ' The ID comes from the matched rows rather than from the driver list. One summary row
            ' is added per driver with at least one averaged result.
            dRow3("SteamID") = SteamID2
            dRow3("Name") = Name
            dRow3("Vorname") = VName
            dRow3("Mittelzeit") = gMittelzeit
            dRow3("Mittelzeit2") = timeform(gMittelzeit)
            ' AnzQRennen is the number of per-session means averaged, and Cupeinteilung only
            ' classifies drivers for whom it is exactly 4.
            dRow3("AnzQRennen") = AnzahlR
            dSet3.Rows.Add(dRow3)

        Next

        myCmd3.Update(dSet3)

    End Sub 'Ende Sub-QGesamtMittel

    ''' <summary>
    ''' Last stage: takes the drivers with exactly four averaged sessions, sorted by mean, and
    ''' computes each cup limit as the best mean plus a margin from the form. It shows the limits
    ''' and writes each driver into one of five cup tables.
    ''' </summary>
    Public Sub Cupeinteilung()
        Dim myCmd1 As New DSet_AusWTableAdapters.TB_QGesamtMittelTA
        Dim myCmd2 As New DSet_AusWTableAdapters.TB_Cup_1TA
        Dim myCmd3 As New DSet_AusWTableAdapters.TB_Cup_2TA
        Dim myCmd4 As New DSet_AusWTableAdapters.TB_Cup_3TA
        Dim myCmd5 As New DSet_AusWTableAdapters.TB_Cup_4TA
        Dim myCmd6 As New DSet_AusWTableAdapters.TB_Cup_5TA

        Dim dSet1 As New DSet_AusW.TB_QGesamtMittelDataTable
        Dim dSet2 As New DSet_AusW.TB_Cup_1DataTable
        Dim dSet3 As New DSet_AusW.TB_Cup_2DataTable
        Dim dSet4 As New DSet_AusW.TB_Cup_3DataTable
        Dim dSet5 As New DSet_AusW.TB_Cup_4DataTable
        Dim dSet6 As New DSet_AusW.TB_Cup_5DataTable

        myCmd1.Fill(dSet1)

        Dim Sortierung As String
        Sortierung = "Mittelzeit ASC"
        Dim Suchfeld As String
        ' Drivers with more or fewer than four averaged sessions are left out of every cup.
        Suchfeld = "AnzQRennen = 4"
        Dim werte() As DataRow = dSet1.Select(Suchfeld, Sortierung)

        Dim Bestzeit As Integer
        ' The rows are sorted by ascending mean, so the first row is the fastest driver and the
        ' base for every limit. If no driver has four results, nothing is classified.
        If werte.Length = 0 Then Exit Sub
        Bestzeit = werte(0).Item("Mittelzeit")

        Dim Pro As Integer
        Dim ProAM As Integer
        Dim AM As Integer
        Dim Silver As Integer
        Dim National As Integer

        Pro = Form_Auswertung.Num_TimePRO.Value
        ProAM = Form_Auswertung.Num_TimeProAM.Value
        AM = Form_Auswertung.Num_TimeAM.Value
        Silver = Form_Auswertung.Num_TimeSilver.Value
        National = Form_Auswertung.Num_TimeNational.Value

        ' Each limit is an offset from the best mean: with Bestzeit 100000 and a ProAM margin of
        ' 1000, timeProAM is 101000.
        Dim timePro As Integer = Bestzeit + Pro
        Dim timeProAM As Integer = Bestzeit + ProAM
        Dim timeAM As Integer = Bestzeit + AM
        Dim timeSilver As Integer = Bestzeit + Silver
        Dim timeNational As Integer = Bestzeit + National

        ' The computed limits are shown in the form's text boxes, including timePro, which the
        ' classification below does not use.
        Form_Auswertung.txt_TimePro.Text = timePro
        Form_Auswertung.txt_TimeProAM.Text = timeProAM
        Form_Auswertung.txt_AM.Text = timeAM
        Form_Auswertung.txt_Silver.Text = timeSilver
        Form_Auswertung.txt_National.Text = timeNational

        Dim Cup As String
        Dim SteamID2 As String
        Dim Name As String
        Dim VName As String
        Dim Mittelzeit As Integer
        Dim MittelZeit2 As String

        For i As Integer = 0 To (werte.Length - 1)

            SteamID2 = werte(i).Item("SteamID")
            Name = werte(i).Item("Name")
            VName = werte(i).Item("Vorname")
            Mittelzeit = werte(i).Item("Mittelzeit")
            MittelZeit2 = timeform(Mittelzeit)

            ' A driver goes into the cup of the first limit not yet reached: Pro below the ProAM
            ' limit, ProAM below the AM limit, AM below the Silver limit, Silver below the
            ' National limit, and National otherwise. With a best of 100000 and margins of 1000,
            ' 2000, 3000 and 4000, a mean of 100500 is P, 101500 PA, 102500 A, 103500 S and 104000
            ' N.
            If Mittelzeit < timeProAM Then
                ' dieser Fahrer kommt in Pro
                Dim dRow_2 As DataRow = dSet2.NewRow
                dRow_2("Cup") = "P"
                dRow_2("SteamID") = SteamID2
                dRow_2("SName") = Name
                dRow_2("SVorname") = VName
                dRow_2("SGMittel1") = Mittelzeit
                dRow_2("SGMittel2") = MittelZeit2

                dSet2.Rows.Add(dRow_2)

            ElseIf Mittelzeit < timeAM Then
                'dieser Fahrer kommt in ProAM
                Dim dRow_3 As DataRow = dSet3.NewRow
                dRow_3("Cup") = "PA"
                dRow_3("SteamID") = SteamID2
                dRow_3("SName") = Name
                dRow_3("SVorname") = VName
                dRow_3("SGMittel1") = Mittelzeit
                dRow_3("SGMittel2") = MittelZeit2

                dSet3.Rows.Add(dRow_3)


            ElseIf Mittelzeit < timeSilver Then
                'dieser Fahrer kommt in AM
                Dim dRow_4 As DataRow = dSet4.NewRow

                dRow_4("Cup") = "A"
                dRow_4("SteamID") = SteamID2
                dRow_4("SName") = Name
                dRow_4("SVorname") = VName
                dRow_4("SGMittel1") = Mittelzeit
                dRow_4("SGMittel2") = MittelZeit2

                dSet4.Rows.Add(dRow_4)

            ElseIf Mittelzeit < timeNational Then
                'dieser Fahrer kommt in Silver
                Dim dRow_5 As DataRow = dSet5.NewRow

                dRow_5("Cup") = "S"
                dRow_5("SteamID") = SteamID2
                dRow_5("SName") = Name
                dRow_5("SVorname") = VName
                dRow_5("SGMittel1") = Mittelzeit
                dRow_5("SGMittel2") = MittelZeit2

                dSet5.Rows.Add(dRow_5)

            ElseIf Mittelzeit >= timeNational Then
                'dieser Fahrer kommt in National
                Dim dRow_6 As DataRow = dSet6.NewRow

                dRow_6("Cup") = "N"
                dRow_6("SteamID") = SteamID2
                dRow_6("SName") = Name
                dRow_6("SVorname") = VName
                dRow_6("SGMittel1") = Mittelzeit
                dRow_6("SGMittel2") = MittelZeit2

                dSet6.Rows.Add(dRow_6)

            End If

        Next

        ' Each cup table holds only the rows built here, fastest first, so Update inserts them.
        ' Rows stored earlier are not removed by this method.
        myCmd2.Update(dSet2)
        myCmd3.Update(dSet3)
        myCmd4.Update(dSet4)
        myCmd5.Update(dSet5)
        myCmd6.Update(dSet6)

    End Sub 'Ende Sub-Cupeinteilung

    ''' <summary>
    ''' Maps a display track name to the lower-case identifier with underscores, for example "Brands
    ''' Hatch 2019" to "brands_hatch_2019". There is no Case Else, so any other name returns
    ''' Nothing, the default of the function's String result.
    ''' </summary>
    Public Function TrackToName(ByVal trackname As String) As String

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

    ''' <summary>
    ''' Reverse of TrackToName for the same set of identifiers. An identifier that is not listed,
    ''' such as "imola", returns Nothing.
    ''' </summary>
    Public Function NameToTrack(ByVal Trackname As String) As String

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


    ''' <summary>
    ''' Maps an identifier, with or without a _2019 or _2020 suffix where listed, to an image name.
    ''' Anything unknown, including a plain "oulton_park", gives "Fail".
    ''' </summary>
    Public Function TrackImageName(ByVal Track As String) As String

        Select Case Track

            Case "spa", "spa_2019", "spa_2020"
                TrackImageName = "Spa"

            Case "nurburgring", "nurburgring_2019", "nurburgring_2020"
                TrackImageName = "Nurburgring"

            Case "misano", "misano_2019", "misano_2020"
                TrackImageName = "Misano"

            Case "monza", "monza_2019", "monza_2020"
                TrackImageName = "Monza"

            Case "zolder", "zolder_2019", "zolder_2020"
                TrackImageName = "Zolder"

            Case "brands_hatch", "brands_hatch_2019", "brands_hatch_2020"
                TrackImageName = "Brands_Hatch"

            Case "silverstone", "silverstone_2019", "silverstone_2020"
                TrackImageName = "Silverstone"

            Case "paul_ricard", "paul_ricard_2019", "paul_ricard_2020"
                TrackImageName = "Paul_Ricard"

            Case "barcelona", "barcelona_2019", "barcelona_2020"
                TrackImageName = "Barcelona"

            Case "hungaroring", "hungaroring_2019", "hungaroring_2020"
                TrackImageName = "Hungaroring"

            Case "zandvoort", "zandvoort_2019", "zandvoort_2020"
                TrackImageName = "Zandvoort"

            Case "kyalami", "kyalami_2019", "kyalami_2020"
                TrackImageName = "Kyalami"

            Case "mount_panorama", "mount_panorama_2019", "mount_panorama_2020"
                TrackImageName = "Mount_Panorama"

            Case "suzuka", "suzuka_2019", "suzuka_2020"
                TrackImageName = "Suzuka"

            Case "laguna_seca", "laguna_seca_2019", "laguna_seca_2020"
                TrackImageName = "Laguna_Seca"

            Case "imola", "imola_2020"
                TrackImageName = "Imola"

            Case "oulton_park_2019", "oulton_park_2020"
                TrackImageName = "Oulton_Park"

            Case "donington_2019", "donington_2020"
                TrackImageName = "Donington_Park"

            Case "snetterton_2019", "snetterton_2020"
                TrackImageName = "Snetterton"

            Case "cota"
                TrackImageName = "Cota"
            Case "indianapolis"
                TrackImageName = "Indianapolis"
            Case "watkins_glen"
                TrackImageName = "Watkins_Glen"

            Case "valencia"
                TrackImageName = "Valencia"

            Case Else
                TrackImageName = "Fail"

        End Select

    End Function


    ''' <summary>
    ''' Uses the same grouping as TrackImageName but returns the display spelling: "snetterton_2020"
    ''' gives "Snetterton 300" and "cota" gives "COTA". Unknown identifiers give "Fail".
    ''' </summary>
    Public Function ACCTrackName(ByVal Track As String) As String

        Select Case Track

            Case "spa", "spa_2019", "spa_2020"
                ACCTrackName = "Spa"

            Case "nurburgring", "nurburgring_2019", "nurburgring_2020"
                ACCTrackName = "Nürburgring"

            Case "misano", "misano_2019", "misano_2020"
                ACCTrackName = "Misano"

            Case "monza", "monza_2019", "monza_2020"
                ACCTrackName = "Monza"

            Case "zolder", "zolder_2019", "zolder_2020"
                ACCTrackName = "Zolder"

            Case "brands_hatch", "brands_hatch_2019", "brands_hatch_2020"
                ACCTrackName = "Brands Hatch"

            Case "silverstone", "silverstone_2019", "silverstone_2020"
                ACCTrackName = "Silverstone"

            Case "paul_ricard", "paul_ricard_2019", "paul_ricard_2020"
                ACCTrackName = "Paul Ricard"

            Case "barcelona", "barcelona_2019", "barcelona_2020"
                ACCTrackName = "Barcelona"

            Case "hungaroring", "hungaroring_2019", "hungaroring_2020"
                ACCTrackName = "Hungaroring"

            Case "zandvoort", "zandvoort_2019", "zandvoort_2020"
                ACCTrackName = "Zandvoort"

            Case "kyalami", "kyalami_2019", "kyalami_2020"
                ACCTrackName = "Kyalami"

            Case "mount_panorama", "mount_panorama_2019", "mount_panorama_2020"
                ACCTrackName = "Mount Panorama"

            Case "suzuka", "suzuka_2019", "suzuka_2020"
                ACCTrackName = "Suzuka"

            Case "laguna_seca", "laguna_seca_2019", "laguna_seca_2020"
                ACCTrackName = "Laguna Seca"

            Case "imola", "imola_2020"
                ACCTrackName = "Imola"

            Case "oulton_park_2019", "oulton_park_2020"
                ACCTrackName = "Oulton Park"

            Case "donington_2019", "donington_2020"
                ACCTrackName = "Donington Park"

            Case "snetterton_2019", "snetterton_2020"
                ACCTrackName = "Snetterton 300"

            Case "cota"
                ACCTrackName = "COTA"
            Case "indianapolis"
                ACCTrackName = "Indianapolis"
            Case "watkins_glen"
                ACCTrackName = "Watkins Glen"

            Case "valencia"
                ACCTrackName = "Valencia"

            Case Else
                ACCTrackName = "Fail"

        End Select

    End Function


    ''' <summary>
    ''' Turns a session code, either a letter-based or a numeric type, into the localized session
    ''' text from the language resources.
    ''' </summary>
    Public Function SessionName(Index As String) As String
        Dim wIndex As String
        ' Only the first character is compared, so "Q" and "Qualifying" both give qualifying; the
        ' numeric race type "10" is compared whole. An empty index gives "-".
        wIndex = Left(Index, 1)
        If Index = "10" Then wIndex = Index

        Select Case wIndex

            ' "0" and "4" are matched as first characters, so "40" counts as qualifying while
            ' "100" starts with "1" and gives "-".
            Case "P", "F", "0"
                SessionName = My.Resources.Resources_Lang.practice
            Case "Q", "4"
                SessionName = My.Resources.Resources_Lang.qualifying
            Case "R", "10"
                SessionName = My.Resources.Resources_Lang.race
            Case Else
                SessionName = "-"
        End Select

    End Function

    ''' <summary>
    ''' Maps 1, 2 and 3 to the localized Friday, Saturday and Sunday texts. Every other number,
    ''' including 0, gives "-".
    ''' </summary>
    Public Function WeekendName(WIndex As Integer) As String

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

    ''' <summary>
    ''' 0 gives the localized dry text and 1 the wet text; any other value gives "-".
    ''' </summary>
    Public Function WetSession(WIndex As Integer) As String

        Select Case WIndex
            Case 0
                WetSession = My.Resources.Resources_Lang.Lapdry
            Case 1
                WetSession = My.Resources.Resources_Lang.Lapwet
            Case Else
                WetSession = "-"
        End Select
    End Function

    Public Function IsValidAddress(ByVal Address As String) As Boolean

        If Address.Length - Address.Replace(".", "").Length <> 3 Then
            Return False
        End If

        ' Split the string on the periods.
        Dim Words() As String = Address.Split("."c)
        Dim byteValue As Byte
        ' See if all the parts are System.Byte values.
        For Each word As String In Words
            ' Byte.TryParse with its default styles also accepts surrounding spaces and a leading
            ' sign, so parts such as " 10" or "+1" pass.
            If Byte.TryParse(word, byteValue) = False Then
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Milliseconds as a lap time, in the format of timeform_Track.
    ''' </summary>
    Public Function timeform(Zeit As Long) As String
        ' The Mittelzeit2 and SGMittel2 texts written by the stages above come from here, so they
        ' follow whatever timeform_Track returns.
        Return timeform_Track(Zeit)
    End Function

End Module

End Namespace
