' Reads ACC result JSON files and turns them into table rows in two ways. JsonResultRead
' deserializes one file and builds rows in fresh in-memory tables for the session, leaderboard
' lines with gaps, drivers, splits, laps with block and consistency values, and penalties. Only at
' the end does it replace the stored leaderboard tables through the table adapters. The grid
' methods fill the DataLeaderB table of Form_Leaderboard: LeaderBGridFuellen empties it and adds
' one file, while HotlapBGridFuellen only adds, so repeated calls merge files before
' HotlapDataSort reduces them to each driver's best lap. Time texts come from timeform_Track,
' which takes milliseconds.
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports System.Net.Mail
Imports Newtonsoft.Json

Namespace AccServerManagerVX
Module Module_JSONLeaderboard
    ''' <summary>
    ''' Does nothing when FileAction does not report the file as existing (1), and stops with a
    ''' message when ReadJson returns "Fail". Row order in every table follows the order of the
    ''' file's arrays, and both the gap pass and the lap pass depend on that order.
    ''' </summary>
    Public Sub JsonResultRead(ResultFile As String)

        If FileAction(ResultFile, "exist") = 1 Then
            Dim jsonstring As String = ReadJson(ResultFile)
            Dim result As ACCLeaderboard
            If jsonstring = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: settings.json", "Prozedur JsonSetttingload()")
                Exit Sub
            End If

            ' Later steps read sessionResult.bestSplits and each lap's splits at indexes 0 to 2,
            ' so each of these arrays needs at least three sectors.
            result = JsonConvert.DeserializeObject(Of ACCLeaderboard)(jsonstring)

            Dim DtsACCLBoard_TA As New DSet_LeaderBTableAdapters.ACCLBoardTA
            Dim DtsACCLBoardLines_TA As New DSet_LeaderBTableAdapters.ACCLBoardLinesTA
            Dim DtsACCLBDriver_TA As New DSet_LeaderBTableAdapters.ACCLBDriverTA
            Dim DtsACCLBLastSplits_TA As New DSet_LeaderBTableAdapters.ACCLBLastSplitsTA
            Dim DtsACCLBBestSplit_TA As New DSet_LeaderBTableAdapters.ACCLBBestSplitTA
            Dim DtsACCLBLaps_TA As New DSet_LeaderBTableAdapters.ACCLBLapsTA
            Dim DtsACCLBLapSplit_TA As New DSet_LeaderBTableAdapters.ACCLBLapSplitTA
            Dim DtsACCLBPenalties_TA As New DSet_LeaderBTableAdapters.ACCLBPenaltiesTA
            Dim DtsACCLBPostPenalties_TA As New DSet_LeaderBTableAdapters.ACCLBPostPenaltiesTA
            Dim DtsACCLBDriverTotalTime_TA As New DSet_LeaderBTableAdapters.ACCLBDriverTotalTimeTA

            'Create a new DataTable.
            Dim dt As DataTable
            Dim dt2 As DataTable
            Dim dt3 As DataTable
            Dim dt4 As DataTable
            Dim dt5 As DataTable
            Dim dt6 As DataTable
            Dim dt7 As DataTable
            Dim dt8 As DataTable
            Dim dt9 As DataTable
            Dim dt10 As DataTable

            ' Declare child row.
            Dim workRow As DataRow
            Dim workRow2 As DataRow
            Dim workRow3 As DataRow
            Dim workRow4 As DataRow
            Dim workRow5 As DataRow
            Dim workRow6 As DataRow
            Dim workRow7 As DataRow
            Dim workRow8 As DataRow
            Dim workRow9 As DataRow
            Dim workRow10 As DataRow

            ' Create new DataTable instance.
            dt = New DSet_LeaderB.ACCLBoardDataTable
            dt2 = New DSet_LeaderB.ACCLBoardLinesDataTable
            dt3 = New DSet_LeaderB.ACCLBDriverDataTable
            dt4 = New DSet_LeaderB.ACCLBLastSplitsDataTable
            dt5 = New DSet_LeaderB.ACCLBBestSplitDataTable
            dt6 = New DSet_LeaderB.ACCLBLapsDataTable
            dt7 = New DSet_LeaderB.ACCLBLapSplitDataTable
            dt8 = New DSet_LeaderB.ACCLBPenaltiesDataTable
            dt9 = New DSet_LeaderB.ACCLBPostPenaltiesDataTable
            dt10 = New DSet_LeaderB.ACCLBDriverTotalTimeDataTable

            dt.Clear()
            dt2.Clear()
            dt3.Clear()
            dt4.Clear()
            dt5.Clear()
            dt6.Clear()
            dt7.Clear()
            dt8.Clear()
            dt9.Clear()
            dt10.Clear()

            Dim AmzahlFahrzeuge As Integer = result.sessionResult.leaderBoardLines.Count()

            For i As Integer = 0 To AmzahlFahrzeuge - 1

                workRow2 = dt2.NewRow()

                ' ID is the line's zero-based index and Platz its one-based position, so the
                ' file's line order is taken as the finishing order.
                workRow2("ID") = i
                workRow2("Platz") = i + 1
                workRow2("ServerID") = 1
                workRow2("CarID") = result.sessionResult.leaderBoardLines(i).car.carId
                workRow2("RaceNumber") = result.sessionResult.leaderBoardLines(i).car.raceNumber
                workRow2("CarModel") = result.sessionResult.leaderBoardLines(i).car.carModel
                workRow2("CupCategory") = result.sessionResult.leaderBoardLines(i).car.cupCategory
                workRow2("TeamName") = result.sessionResult.leaderBoardLines(i).car.teamName
                workRow2("Nationality") = result.sessionResult.leaderBoardLines(i).car.nationality
                workRow2("CarGuid") = result.sessionResult.leaderBoardLines(i).car.carGuid
                workRow2("TeamGuid") = result.sessionResult.leaderBoardLines(i).car.teamGuid

                workRow2("CurDriverFirstName") = result.sessionResult.leaderBoardLines(i).currentDriver.firstName
                workRow2("CurDriverLastName") = result.sessionResult.leaderBoardLines(i).currentDriver.lastName
                workRow2("CurDriverKurz") = result.sessionResult.leaderBoardLines(i).currentDriver.shortName
                workRow2("CurrentDriverIndex") = result.sessionResult.leaderBoardLines(i).currentDriverIndex

                workRow2("LastLap") = result.sessionResult.leaderBoardLines(i).timing.lastLap
                workRow2("BestLap") = result.sessionResult.leaderBoardLines(i).timing.bestLap
                ' The T columns hold formatted text beside the raw milliseconds; for example,
                ' 105123 is stored as is and shown as "1:45.123".
                workRow2("TLastLap") = timeform_Track(result.sessionResult.leaderBoardLines(i).timing.lastLap)
                workRow2("TBestLap") = timeform_Track(result.sessionResult.leaderBoardLines(i).timing.bestLap)
                workRow2("TTotalTime") = timeform_Track(result.sessionResult.leaderBoardLines(i).timing.totalTime)
                workRow2("LapCount") = result.sessionResult.leaderBoardLines(i).timing.lapCount
                workRow2("MissingMPitstop") = result.sessionResult.leaderBoardLines(i).missingMandatoryPitstop

                ' Total times of 100000000 ms or more, including the 2147483647 no-time mark, are
                ' stored as 0 so the gap pass below never subtracts the mark. TTotalTime above was
                ' already formatted from the raw value.
                If result.sessionResult.leaderBoardLines(i).timing.totalTime < 100000000 Then
                    workRow2("TotalTime") = result.sessionResult.leaderBoardLines(i).timing.totalTime
                Else
                    workRow2("TotalTime") = 0
                End If
                dt2.Rows.Add(workRow2)
                ' Drivers are tied to their car by CarID, and Serie repeats the car's one-based
                ' position.
                For j As Integer = 0 To result.sessionResult.leaderBoardLines(i).car.drivers.Count() - 1

                    workRow3 = dt3.NewRow()

                    workRow3("CarID") = result.sessionResult.leaderBoardLines(i).car.carId
                    workRow3("PlayerID") = result.sessionResult.leaderBoardLines(i).car.drivers(j).playerId
                    workRow3("FirstName") = result.sessionResult.leaderBoardLines(i).car.drivers(j).firstName
                    workRow3("LastName") = result.sessionResult.leaderBoardLines(i).car.drivers(j).lastName
                    workRow3("ShortName") = result.sessionResult.leaderBoardLines(i).car.drivers(j).shortName
                    workRow3("Serie") = i + 1

                    dt3.Rows.Add(workRow3)

                Next

                ' LBoardID links split rows to the line's ID from above, and sectors are numbered
                ' from 1.
                For k As Integer = 0 To result.sessionResult.leaderBoardLines(i).timing.lastSplits.Count() - 1
                    workRow4 = dt4.NewRow()

                    workRow4("LBoardID") = i
                    workRow4("Sektor") = k + 1
                    workRow4("LastSplit") = result.sessionResult.leaderBoardLines(i).timing.lastSplits(k)
                    workRow4("TLastSplit") = timeform_Track(result.sessionResult.leaderBoardLines(i).timing.lastSplits(k))
                    dt4.Rows.Add(workRow4)
                Next
                For l As Integer = 0 To result.sessionResult.leaderBoardLines(i).timing.lastSplits.Count() - 1
                    workRow5 = dt5.NewRow()

                    workRow5("LBoardID") = i
                    workRow5("Sektor") = l + 1
                    workRow5("BestSplit") = result.sessionResult.leaderBoardLines(i).timing.bestSplits(l)
                    workRow5("TBestSplit") = timeform_Track(CLng(result.sessionResult.leaderBoardLines(i).timing.bestSplits(l)))
                    dt5.Rows.Add(workRow5)
                Next

                ' Adds one row per entry of driverTotalTimes, in array order, linked to its line
                ' by LBoardID.
                For l As Integer = 0 To result.sessionResult.leaderBoardLines(i).driverTotalTimes.Count() - 1
                    workRow10 = dt10.NewRow()

                    workRow10("LBoardID") = i
                    workRow10("DriverTotalTime") = result.sessionResult.leaderBoardLines(i).driverTotalTimes(l)
                    workRow10("TDriverTotalTime") = timeform_Track(CLng(result.sessionResult.leaderBoardLines(i).driverTotalTimes(l)))
                    dt10.Rows.Add(workRow10)
                Next
            Next
            Dim GLEFahrer As Long
            Dim FLEFahrer As Long
            Dim delta As Long
            Dim tdelta As String
            Dim Anz As Integer
            Dim AnzD As Integer
            ' The gap pass treats the first row as the leader, which supplies the reference total
            ' time (GLEFahrer) and lap count (AnzD). Each row's Gap is its total time minus the
            ' leader's, so the leader gets 0.
            For g As Integer = 0 To AmzahlFahrzeuge - 1
                If g < 1 Then
                    GLEFahrer = CLng(dt2.Rows(g)("TotalTime"))
                    FLEFahrer = GLEFahrer
                    Anz = CInt(dt2.Rows(g)("LapCount"))
                    AnzD = CInt(dt2.Rows(g)("LapCount"))
                Else
                    FLEFahrer = CLng(dt2.Rows(g)("TotalTime"))
                    Anz = CInt(dt2.Rows(g)("LapCount"))
                End If

                delta = FLEFahrer - GLEFahrer

                dt2.Rows(g)("Gap") = delta
                ' No laps gives "--:--", and fewer laps than the leader gives the difference, e.g.
                ' 20 and 18 laps give "2 Runden". Otherwise a positive gap is formatted, e.g.
                ' totals 3600000 and 3605123 give "0:05.123". A zero or negative gap, as for the
                ' leader or a total capped to 0, gives "--:--".
                If Anz = 0 Then
                    tdelta = "--:--"
                Else
                    If Anz < AnzD Then
                        tdelta = AnzD - Anz & " Runden"
                    Else
                        If delta > 0 Then
                            tdelta = timeform_Track(delta)
                        Else
                            tdelta = "--:--"
                        End If

                    End If
                End If

                dt2.Rows(g)("TGap") = tdelta
            Next


            ' The single session row has ID 1, and AmzahlFahrzeuge stores the number of
            ' leaderboard lines.
            workRow = dt.NewRow()

            workRow("ID") = 1
            workRow("serverName") = result.serverName
            workRow("metaData") = result.metaData
            workRow("trackName") = result.trackName

            workRow("sessionType") = result.sessionType
            workRow("sessionIndex") = result.sessionIndex
            workRow("raceWeekendIndex") = result.raceWeekendIndex


            workRow("BestLap") = result.sessionResult.bestlap
            workRow("BestSPlit1") = result.sessionResult.bestSplits(0)
            workRow("BestSPlit2") = result.sessionResult.bestSplits(1)
            workRow("BestSPlit3") = result.sessionResult.bestSplits(2)

            workRow("TBestLap") = timeform_Track(result.sessionResult.bestlap)
            workRow("TBestSPlit1") = timeform_Track(result.sessionResult.bestSplits(0))
            workRow("TBestSPlit2") = timeform_Track(result.sessionResult.bestSplits(1))
            workRow("TBestSPlit3") = timeform_Track(result.sessionResult.bestSplits(2))

            workRow("IsWetSession") = result.sessionResult.isWetSession
            workRow("Type") = result.sessionResult.type
            workRow("AmzahlFahrzeuge") = AmzahlFahrzeuge
            dt.Rows.Add(workRow)

            ' This state carries across the whole lap list. MaxRundeBlock is the highest lap
            ' number any car has reached so far, and blockPos counts the laps completed within
            ' that lap number.
            Dim blockPos As Integer = 0
            Dim lead As Integer = 0
            Dim fzid As Integer
            Dim Runde As Integer
            Dim MaxRundeBlock As Integer = 0
            Dim MaxRunde As Integer = 0
            Dim dtAnz As Integer
            Dim konsis As Double
            With result
                For r As Integer = 0 To .laps.Count() - 1
                    fzid = result.laps(r).carId
                    ' A car's lap number is one more than the rows it already has in dt6, so
                    ' result.laps must list each car's laps in driving order.
                    Dim Seletor As String = "CarID = '" & fzid & "'"
                    Dim selResult() As DataRow = dt6.Select(Seletor)
                    dtAnz = selResult.Length
                    Runde = dtAnz + 1
                    ' MaxRunde indexes the car's previous lap in selResult. It is -1 on the car's
                    ' first lap, which leads to Konsi 0.
                    MaxRunde = dtAnz - 1

                    ' The first lap to reach a new lap number opens a block, restarts blockPos and
                    ' gets Lead 1. For example, car 5 on lap 1 gives Block 1, BlockPos 1, Lead 1;
                    ' car 7 on lap 1 then gives Block 1, BlockPos 2, Lead 0; and car 5 on lap 2
                    ' opens Block 2.
                    If Runde > MaxRundeBlock Then
                        MaxRundeBlock = Runde
                        blockPos = 0
                        lead = 1
                    Else
                        lead = 0
                    End If

                    blockPos = blockPos + 1
                    If MaxRunde >= 0 Then
                        ' GLEFahrer and FLEFahrer are reused here for the previous and current lap
                        ' times, overwriting the values from the gap pass.
                        GLEFahrer = CLng(selResult(MaxRunde)("Laptime"))
                        FLEFahrer = result.laps(r).laptime
                        ' Konsi is the faster lap as a percentage of the slower one, so it stays
                        ' between 0 and 100. For example, previous 100000 and current 102000 give
                        ' 100 / 102000 * 100000 = 98.04, and equal laps give 100.
                        If GLEFahrer > FLEFahrer Then
                            konsis = (100 / GLEFahrer * FLEFahrer)
                        Else
                            konsis = (100 / FLEFahrer * GLEFahrer)
                        End If
                    Else
                        konsis = 0
                    End If


                    workRow6 = dt6.NewRow()
                    ' ID is the lap's index in result.laps, and the dt7 rows point back to it
                    ' through LapID.
                    workRow6("ID") = r
                    workRow6("CarID") = result.laps(r).carId
                    workRow6("Lap") = Runde
                    workRow6("Block") = MaxRundeBlock
                    workRow6("BlockPos") = blockPos
                    workRow6("DriverIndex") = result.laps(r).driverIndex
                    workRow6("laptime") = result.laps(r).laptime
                    workRow6("Tlaptime") = timeform_Track(result.laps(r).laptime)
                    workRow6("isValidForBest") = result.laps(r).isValidForBest
                    workRow6("SPSektor1") = result.laps(r).splits(0)
                    workRow6("SPSektor2") = result.laps(r).splits(1)
                    workRow6("SPSektor3") = result.laps(r).splits(2)
                    workRow6("TSPSektor1") = timeform_Track(result.laps(r).splits(0))
                    workRow6("TSPSektor2") = timeform_Track(result.laps(r).splits(1))
                    workRow6("TSPSektor3") = timeform_Track(result.laps(r).splits(2))
                    workRow6("Lead") = lead
                    workRow6("Konsi") = konsis
                    dt6.Rows.Add(workRow6)

                    ' Adds one split row per sector of the lap, numbered from 1 and carrying the
                    ' car's lap number.
                    For s As Integer = 0 To .laps(r).splits.Count() - 1
                        workRow7 = dt7.NewRow()
                        workRow7("LapID") = r
                        workRow7("Runde") = Runde
                        workRow7("Sektor") = s + 1
                        workRow7("Splits") = result.laps(r).splits(s)
                        workRow7("TSplits") = timeform_Track(result.laps(r).splits(s))
                        dt7.Rows.Add(workRow7)
                    Next
                Next
            End With

            Dim pencount As Integer
            Try
                ' Any exception while reading penalties, such as a missing list, is caught and
                ' dropped. Rows added before it stay, and the import goes on.
                pencount = result.penalties.Count()
                If pencount > 0 Then
                    For n As Integer = 0 To pencount - 1
                        workRow8 = dt8.NewRow()
                        workRow8("CarID") = result.penalties(n).carId
                        workRow8("driverIndex") = result.penalties(n).driverIndex
                        workRow8("reason") = result.penalties(n).reason
                        workRow8("penalty") = result.penalties(n).penalty
                        workRow8("penaltyValue") = result.penalties(n).penaltyValue
                        workRow8("violationInLap") = result.penalties(n).violationInLap
                        workRow8("clearedInLap") = result.penalties(n).clearedInLap
                        dt8.Rows.Add(workRow8)
                    Next
                End If
            Catch ex As Exception

            End Try

            Try
                ' Post-race penalties are handled the same way: an exception is dropped, and
                ' earlier rows are kept.
                pencount = result.post_race_penalties.Count()
                If pencount > 0 Then

                    For n As Integer = 0 To pencount - 1
                        workRow9 = dt9.NewRow()
                        workRow9("CarID") = result.post_race_penalties(n).carId
                        workRow9("driverIndex") = result.post_race_penalties(n).driverIndex
                        workRow9("reason") = result.post_race_penalties(n).reason
                        workRow9("penalty") = result.post_race_penalties(n).penalty
                        workRow9("penaltyValue") = result.post_race_penalties(n).penaltyValue
                        workRow9("violationInLap") = result.post_race_penalties(n).violationInLap
                        workRow9("clearedInLap") = result.post_race_penalties(n).clearedInLap
                        dt9.Rows.Add(workRow9)
                    Next
                End If
            Catch ex As Exception

            End Try

            ' Only these calls write to the database. The stored rows are deleted once every new
            ' row has been built, then each Update inserts the rows added to its table, one table
            ' after another.
            DtsACCLBoard_TA.DeleteAll()
            DtsACCLBoardLines_TA.DeleteAll()
            DtsACCLBDriver_TA.DeleteAll()
            DtsACCLBLastSplits_TA.DeleteAll()
            DtsACCLBBestSplit_TA.DeleteAll()
            DtsACCLBLaps_TA.DeleteAll()
            DtsACCLBLapSplit_TA.DeleteAll()
            DtsACCLBPenalties_TA.DeleteAll()
            DtsACCLBPostPenalties_TA.DeleteAll()
            DtsACCLBDriverTotalTime_TA.DeleteAll()

            DtsACCLBoard_TA.Update(dt)
            DtsACCLBoardLines_TA.Update(dt2)
            DtsACCLBDriver_TA.Update(dt3)
            DtsACCLBLastSplits_TA.Update(dt4)
            DtsACCLBBestSplit_TA.Update(dt5)
            DtsACCLBLaps_TA.Update(dt6)
            DtsACCLBLapSplit_TA.Update(dt7)
            DtsACCLBPenalties_TA.Update(dt8)
            DtsACCLBPostPenalties_TA.Update(dt9)
            DtsACCLBDriverTotalTime_TA.Update(dt10)
        End If

    End Sub

    ''' <summary>
    ''' Milliseconds as a lap time, e.g. 105123 gives "1:45.123" and 3723456 gives "1:02:03.456".
    ''' 2147483647 is ACC's mark for "no time" and gives "--:--".
    ''' </summary>
    Public Function timeform_Track(Zeit As Long) As String
        ' Any value at or above Integer.MaxValue gives "--:--", not only the mark itself.
        If Zeit >= Integer.MaxValue Then Return "--:--"
        Dim ts As TimeSpan = TimeSpan.FromMilliseconds(Zeit)
        If Math.Abs(Zeit) >= 3600000 Then Return ts.ToString("h\:mm\:ss\.fff")
        ' Below an hour, minutes are counted from the absolute duration and the sign is put in
        ' front, so -5123 gives "-0:05.123".
        Return If(Zeit < 0, "-", "") & CInt(Math.Floor(ts.Duration.TotalMinutes)) & ":" & ts.Duration.ToString("ss\.fff")
    End Function

    ''' <summary>
    ''' Lists the result files of a setting's results folder in Form_Leaderboard.ListBox5.
    ''' </summary>
    Public Sub FileListResults(Dirpfad As String)
        FListResults(Form_Leaderboard.ListBox5, Dirpfad)
    End Sub

    ''' <summary>
    ''' Shows one result file in the leaderboard grid: the grid table is emptied, then filled.
    ''' </summary>
    Public Sub LeaderBGridFuellen(DateiName As String)
        Form_Leaderboard.DSet_EntryList.Tables("DataLeaderB").Clear()
        HotlapBGridFuellen(DateiName)
    End Sub

    ''' <summary>
    ''' Adds one grid row per leaderboard line of a result file, in file order: Platz is the line
    ''' number, Zeit and RZeit the best lap, GZeit the total time.
    ''' </summary>
    Public Sub HotlapBGridFuellen(DateiName As String)
        ' Rows are only added here and never cleared. Calling this for several files in a row
        ' therefore collects all their lines for HotlapDataSort, while LeaderBGridFuellen clears
        ' first so only one file is shown.
        Dim DataLeaderB As DataTable = Form_Leaderboard.DSet_EntryList.Tables("DataLeaderB")
        Dim jsonstring As String = ReadJson(DateiName)
        If jsonstring = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.leaderboarderror, "ACC-ServerManager")
            Exit Sub
        End If
        ' Deserialized into the leaderboard type, not ACCLeaderboard as in JsonResultRead; only
        ' the fields read below are used.
        Dim result As leaderboard = JsonConvert.DeserializeObject(Of leaderboard)(jsonstring)

        For i As Integer = 0 To result.sessionResult.leaderBoardLines.Count() - 1
            With result.sessionResult.leaderBoardLines(i)
                Dim Zeile As DataRow = DataLeaderB.NewRow()
                Zeile("Platz") = i + 1
                Zeile("Zeit") = timeform_Track(.timing.bestLap)
                ' RZeit keeps the raw milliseconds so HotlapDataSort can filter and sort by
                ' number, while Zeit is only text.
                Zeile("RZeit") = .timing.bestLap
                ' GZeit is formatted from the raw total, so a total of 2147483647 or more shows
                ' "--:--".
                Zeile("GZeit") = timeform_Track(.timing.totalTime)
                Zeile("Laps") = .timing.lapCount
                Zeile("Kurz") = .currentDriver.shortName
                Zeile("Name") = .currentDriver.firstName & " " & .currentDriver.lastName
                Zeile("SteamId") = .currentDriver.playerId
                Zeile("StartNr") = .car.raceNumber
                Zeile("Fahrzeug") = .car.carModel
                DataLeaderB.Rows.Add(Zeile)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Turns the merged rows of several files into the hot lap list: each driver once with the best
    ''' lap of all files, fastest first, numbered from 1. Drivers without a lap are left out.
    ''' </summary>
    Public Sub HotlapDataSort()
        Dim DataLeaderB As DataTable = Form_Leaderboard.DSet_EntryList.Tables("DataLeaderB")
        ' Clone copies the columns only, so Bestzeiten starts empty with the same schema.
        Dim Bestzeiten As DataTable = DataLeaderB.Clone()
        ' The filter drops the no-time mark, and the ascending sort puts each driver's fastest lap
        ' before their slower ones. The first row met for a SteamId is thus that driver's best,
        ' and later rows with the same id are skipped. For example, A 100000, B 99000 and A 98000
        ' become A 98000 as Platz 1 and B 99000 as Platz 2.
        For Each Zeile As DataRow In DataLeaderB.Select("RZeit < " & Integer.MaxValue, "RZeit ASC")
            ' Single quotes in the id are doubled so that the filter string stays a valid quoted
            ' literal.
            If Bestzeiten.Select("SteamId = '" & Replace(Zeile("SteamId"), "'", "''") & "'").Length = 0 Then
                ' Platz is set on the source row before ImportRow copies it, which numbers the
                ' kept rows 1, 2, 3 in time order.
                Zeile("Platz") = Bestzeiten.Rows.Count + 1
                Bestzeiten.ImportRow(Zeile)
            End If
        Next
        ' Clearing then merging puts the reduced rows back into the same table object that the
        ' form holds.
        DataLeaderB.Clear()
        DataLeaderB.Merge(Bestzeiten)
    End Sub

End Module
End Namespace
