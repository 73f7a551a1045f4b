' Builds and migrates the program's database through fixed SQL text. Drop_ functions remove
' tables, New_TB_ functions issue CREATE TABLE statements, DeleteEntries and InsertEntries
' functions clear or seed lookup rows, and UpdateEntries functions change existing rows, most of
' them the version row. Every function hands its work to one of the shared helpers DBTableDelete,
' DBCreateTable, DBInsertDaten or DBDatenUpdate and turns that helper's Boolean into its own
' result, stopping at the first False. Apart from _0000, each numeric suffix equals a Version
' value written by InsertEntries_TB_Version_4100 or by one of the UpdateEntries_TB_Version
' functions. No function checks whether its table or rows already exist, so inserts and updates
' need the matching New_TB_ step to have run first.
Namespace AccServerManagerVX
Module Module_DBUpdate
#Region "DB update funktionen (_00000_)"
    ''' <summary>
    ''' Removes the ACCLBoard table through DBTableDelete and returns that helper's result
    ''' unchanged; the early exit on False and the final True assignment are the only two paths, so
    ''' a False here can halt a sequence of steps.
    ''' </summary>
    Public Function Drop_TB_ACCLBoard_4300() As Boolean

        ' Only the table name is passed, and whether a table that is already gone counts as
        ' failure is decided inside DBTableDelete, not here.
        If DBTableDelete("ACCLBoard") = False Then

            Drop_TB_ACCLBoard_4300 = False
            Exit Function
        End If

        Drop_TB_ACCLBoard_4300 = True


    End Function
    ''' <summary>
    ''' Same pattern as Drop_TB_ACCLBoard_4300, but for ACCLBoardLines. The two tables are dropped
    ''' by separate calls, so one can be gone while the other remains if a caller stops after a
    ''' False.
    ''' </summary>
    Public Function Drop_TB_ACCLBoardLines_4300() As Boolean

        If DBTableDelete("ACCLBoardLines") = False Then

            Drop_TB_ACCLBoardLines_4300 = False
            Exit Function
        End If

        Drop_TB_ACCLBoardLines_4300 = True

    End Function
#End Region
#Region "DB structur funktionen (_1xx00_)"
    ''' <summary>
    ''' Creates the Version table with author text and two integers. It declares no primary key, so
    ''' nothing in the schema limits it to one row, and the UpdateEntries_TB_Version functions,
    ''' which have no WHERE clause, change every row present.
    ''' </summary>
    Public Function New_TB_Version_4100() As Boolean

        Dim sSQL1 As String
        Dim strNew_TB_Version As String = "Version"

        ' The table name is concatenated into the statement and also passed separately to
        ' DBCreateTable. Renaming the table therefore means changing only strNew_TB_Version, which
        ' feeds both.
        sSQL1 = "CREATE TABLE " & strNew_TB_Version & " (Autor Text(200), Version Integer, Stand Integer);"

        If DBCreateTable(strNew_TB_Version, sSQL1) = False Then

            New_TB_Version_4100 = False
            Exit Function
        End If

        New_TB_Version_4100 = True


    End Function
    ''' <summary>
    ''' Creates ACCLBoard with an INTEGER primary key rather than a COUNTER, so the database
    ''' generates no IDs for it and every insert must supply a unique ID itself.
    ''' </summary>
    Public Function New_TB_ACCLBoard_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBoard"

        ' Timing columns come in pairs: an INTEGER column such as BestLap or BestSPlit1 and a
        ' TEXT(255) column with the same name prefixed by T. Writers have to fill both, since the
        ' schema derives neither from the other.
        sSQL1 = "CREATE TABLE " & strTabelle & "(ID INTEGER CONSTRAINT MyFieldConstraint PRIMARY KEY, serverName TEXT(255), " &
                                                    "metaData TEXT(255), " &
                                                    "trackName TEXT(255), " &
                                                    "sessionType TEXT(255), " &
                                                    "sessionIndex INTEGER, " &
                                                    "raceWeekendIndex INTEGER, " &
                                                    "BestLap INTEGER, " &
                                                    "BestSPlit1 INTEGER, " &
                                                    "BestSPlit2 INTEGER, " &
                                                    "BestSPlit3 INTEGER, " &
                                                    "TBestLap TEXT(255), " &
                                                    "TBestSPlit1 TEXT(255), " &
                                                    "TBestSPlit2 TEXT(255), " &
                                                    "TBestSPlit3 TEXT(255), " &
                                                    "IsWetSession INTEGER, " &
                                                    "Type INTEGER, " &
                                                    "AmzahlFahrzeuge INTEGER) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBoard_4300 = False
            Exit Function
        End If

        New_TB_ACCLBoard_4300 = True


    End Function
    ''' <summary>
    ''' Creates ACCLBoardLines with a writer-supplied INTEGER key. ServerID, CarID and the other
    ''' ID-like columns are plain INTEGER columns without declared foreign keys, so any link they
    ''' express to other tables is kept only by the code that writes them.
    ''' </summary>
    Public Function New_TB_ACCLBoardLines_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBoardLines"

        ' CurDriverKurz allows 10 characters, while the ShortName columns of ACCLBDriver and
        ' ACCLBCurDriver allow only 5, so a value that fits here may not fit there.
        sSQL1 = "CREATE TABLE " & strTabelle & "(ID INTEGER CONSTRAINT MyFieldConstraint PRIMARY KEY, ServerID INTEGER, " &
                                                "Platz INTEGER, " &
                                                "CarID INTEGER, " &
                                                "RaceNumber INTEGER, " &
                                                "CarModel INTEGER, " &
                                                "CupCategory INTEGER, " &
                                                "TeamName TEXT(255), " &
                                                "Nationality INTEGER, " &
                                                "CarGuid INTEGER, " &
                                                "TeamGuid INTEGER, " &
                                                "CurDriverFirstName TEXT(255), " &
                                                "CurDriverLastName TEXT(255), " &
                                                "CurDriverKurz TEXT(10), " &
                                                "CurrentDriverIndex INTEGER, " &
                                                "LastLap INTEGER, " &
                                                "BestLap INTEGER, " &
                                                "TotalTime INTEGER, " &
                                                "TLastLap TEXT(255), " &
                                                "TBestLap TEXT(255), " &
                                                "TTotalTime TEXT(255), " &
                                                "LapCount INTEGER, " &
                                                "LastSplitID  INTEGER , " &
                                                "MissingMPitstop INTEGER, " &
                                                "Gap INTEGER, " &
                                                "TGap TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBoardLines_4300 = False
            Exit Function
        End If

        New_TB_ACCLBoardLines_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBLaps with a caller-supplied INTEGER key. isValidForBest uses the Access YesNo
    ''' type, the only Boolean-typed column among the ACCLB tables. laptime and the three sector
    ''' times follow the same INTEGER plus T-prefixed TEXT pairing as ACCLBoard.
    ''' </summary>
    Public Function New_TB_ACCLBLaps_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBLaps"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID INTEGER CONSTRAINT MyFieldConstraint PRIMARY KEY, CarID INTEGER, " &
                                                    "Lap INTEGER, " &
                                                    "Block INTEGER, " &
                                                    "BlockPos INTEGER, " &
                                                    "DriverIndex INTEGER, " &
                                                    "laptime INTEGER, " &
                                                    "Tlaptime TEXT(255), " &
                                                    "isValidForBest YesNo, " &
                                                    "SPSektor1 INTEGER, " &
                                                    "SPSektor2 INTEGER, " &
                                                    "SPSektor3 INTEGER, " &
                                                    "TSPSektor1 TEXT(255), " &
                                                    "TSPSektor2 TEXT(255), " &
                                                    "TSPSektor3 TEXT(255), " &
                                                    "Lead INTEGER, " &
                                                    "Konsi INTEGER) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBLaps_4300 = False
            Exit Function
        End If

        New_TB_ACCLBLaps_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBCar with a COUNTER key, so the database assigns IDs and inserts should leave ID
    ''' out. LBoardID and CarId are plain integers with no declared references.
    ''' </summary>
    Public Function New_TB_ACCLBCar_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBCar"

        ' Nationality and TeamGuid are TEXT(255) here but INTEGER in ACCLBoardLines, so values
        ' copied between the two tables change type on the way.
        sSQL1 = "CREATE TABLE " & strTabelle & "(" &
                                                  "ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                  "LBoardID INTEGER, " &
                                                  "CarId INTEGER, " &
                                                  "RaceNumber INTEGER, " &
                                                  "CupCategory INTEGER, " &
                                                  "TeamName TEXT(255), " &
                                                  "Nationality TEXT(255), " &
                                                  "CarGuid INTEGER, " &
                                                  "TeamGuid TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBCar_4300 = False
            Exit Function
        End If

        New_TB_ACCLBCar_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBDriver with a generated COUNTER key. PlayerID is text, so identifiers are
    ''' stored and compared as strings, and ShortName holds at most five characters.
    ''' </summary>
    Public Function New_TB_ACCLBDriver_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBDriver"

        sSQL1 = "CREATE TABLE " & strTabelle & "(" &
                                                  "ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                  "CarID INTEGER, " & ' Car ID Referenz
                                                  "PlayerID TEXT(255), " &
                                                  "FirstName TEXT(255), " &
                                                  "LastName TEXT(255), " &
                                                  "ShortName TEXT(5), " &
                                                  "Serie INTEGER) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBDriver_4300 = False
            Exit Function
        End If

        New_TB_ACCLBDriver_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBCurDriver with the same name columns as ACCLBDriver, but it carries LBoardID
    ''' instead of CarID and has no Serie column.
    ''' </summary>
    Public Function New_TB_ACCLBCurDriver_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBCurDriver"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                        "LBoardID INTEGER, " &
                                                        "PlayerID TEXT(255), " &
                                                        "FirstName TEXT(255), " &
                                                        "LastName TEXT(255), " &
                                                        "ShortName TEXT(5)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBCurDriver_4300 = False
            Exit Function
        End If

        New_TB_ACCLBCurDriver_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBDriverTotalTime, a narrow table with one INTEGER time and its T-prefixed TEXT
    ''' twin per row. Only ID is unique, so several rows may share the same LBoardID.
    ''' </summary>
    Public Function New_TB_ACCLBDriverTotalTime_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBDriverTotalTime"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                        "LBoardID INTEGER, " &
                                                        "DriverTotalTime INTEGER, " &
                                                        "TDriverTotalTime TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBDriverTotalTime_4300 = False
            Exit Function
        End If

        New_TB_ACCLBDriverTotalTime_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBBestSplit, where each row carries a Sektor number with its time. Sector times
    ''' are thus stored one row per sector, unlike ACCLBoard's fixed BestSPlit1 to BestSPlit3
    ''' columns.
    ''' </summary>
    Public Function New_TB_ACCLBBestSplit_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBBestSplit"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                        "LBoardID INTEGER, " &
                                                        "Sektor INTEGER, " &
                                                        "BestSplit INTEGER, " &
                                                        "TBestSplit TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBBestSplit_4300 = False
            Exit Function
        End If

        New_TB_ACCLBBestSplit_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBLapSplit, which keeps splits as rows per LapID, Runde and Sektor. ACCLBLaps
    ''' instead holds three fixed SPSektor columns per lap.
    ''' </summary>
    Public Function New_TB_ACCLBLapSplit_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBLapSplit"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                        "LapID INTEGER, " &
                                                        "Runde INTEGER, " &
                                                        "Sektor INTEGER, " &
                                                        "Splits INTEGER, " &
                                                        "TSplits TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBLapSplit_4300 = False
            Exit Function
        End If

        New_TB_ACCLBLapSplit_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBLastSplits with the same shape as ACCLBBestSplit: LBoardID, Sektor, an INTEGER
    ''' value and its text twin. Only the value column names differ, so code handling both must use
    ''' LastSplit and TLastSplit here.
    ''' </summary>
    Public Function New_TB_ACCLBLastSplits_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBLastSplits"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                        "LBoardID INTEGER, " &
                                                        "Sektor INTEGER, " &
                                                        "LastSplit INTEGER, " &
                                                        "TLastSplit TEXT(255)) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBLastSplits_4300 = False
            Exit Function
        End If

        New_TB_ACCLBLastSplits_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBPenalties. reason and penalty are free text up to 255 characters, while
    ''' penaltyValue, violationInLap and clearedInLap are integers, and no column is declared NOT
    ''' NULL, so clearedInLap may stay empty.
    ''' </summary>
    Public Function New_TB_ACCLBPenalties_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBPenalties"

        sSQL1 = "CREATE TABLE " & strTabelle & "(" &
                                                  "ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                  "CarID INTEGER, " &
                                                  "driverIndex INTEGER, " &
                                                  "reason TEXT(255), " &
                                                  "penalty TEXT(255), " &
                                                  "penaltyValue INTEGER, " &
                                                  "violationInLap INTEGER, " &
                                                  "clearedInLap INTEGER) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBPenalties_4300 = False
            Exit Function
        End If

        New_TB_ACCLBPenalties_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCLBPostPenalties with a column list identical to ACCLBPenalties, so one column
    ''' mapping fills both tables as long as the two CREATE statements are kept in step.
    ''' </summary>
    Public Function New_TB_ACCLBPostPenalties_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCLBPostPenalties"

        sSQL1 = "CREATE TABLE " & strTabelle & "(" &
                                                  "ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                  "CarID INTEGER, " &
                                                  "driverIndex INTEGER, " &
                                                  "reason TEXT(255), " &
                                                  "penalty TEXT(255), " &
                                                  "penaltyValue INTEGER, " &
                                                  "violationInLap INTEGER, " &
                                                  "clearedInLap INTEGER) ;"

        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCLBPostPenalties_4300 = False
            Exit Function
        End If

        New_TB_ACCLBPostPenalties_4300 = True

    End Function
    ''' <summary>
    ''' Creates the ACCSession lookup table with a writer-supplied INTEGER key, a code of at most 5
    ''' characters and a description. InsertEntries_TB_ACCSession_4300 fills it with IDs 1 to 3.
    ''' </summary>
    Public Function New_TB_ACCSession_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCSession"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID INTEGER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                 "SessionTyp TEXT(5), " &
                                                 "TSession TEXT(255)) ;"


        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCSession_4300 = False
            Exit Function
        End If

        New_TB_ACCSession_4300 = True

    End Function
    ''' <summary>
    ''' Creates ACCWeekend with the same layout as ACCSession, except that the second column is an
    ''' INTEGER WeekendID. InsertEntries_TB_ACCWeekend_4300 seeds it with rows whose ID and
    ''' WeekendID are equal.
    ''' </summary>
    Public Function New_TB_ACCWeekend_4300() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "ACCWeekend"

        sSQL1 = "CREATE TABLE " & strTabelle & "(ID INTEGER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                 "WeekendID INTEGER, " &
                                                 "TWeekend TEXT(255)) ;"


        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_ACCWeekend_4300 = False
            Exit Function
        End If

        New_TB_ACCWeekend_4300 = True

    End Function
    ''' <summary>
    ''' Creates AutoRunServer with a COUNTER key. Start and Stopp are DATETIME, Queue is a BIT flag,
    ''' PID, TCP and UDP are integers, and Status holds at most 10 characters.
    ''' </summary>
    Public Function New_TB_AutoRunServer_5100() As Boolean

        Dim sSQL1 As String
        Dim strTabelle As String = "AutoRunServer"

        sSQL1 = "CREATE TABLE " & strTabelle & " (ID COUNTER CONSTRAINT MyFieldConstraint PRIMARY KEY, " &
                                                  "Status TEXT(10), " &
                                                  "PID INTEGER, " &
                                                  "Servername TEXT(250), " &
                                                  "Lobbyname TEXT(250), " &
                                                  "Start DATETIME, " &
                                                  "Stopp DATETIME, " &
                                                  "TCP INTEGER, " &
                                                  "UDP INTEGER, " &
                                                  "Queue BIT) ;"


        If DBCreateTable(strTabelle, sSQL1) = False Then

            New_TB_AutoRunServer_5100 = False
            Exit Function
        End If

        New_TB_AutoRunServer_5100 = True

    End Function
#End Region
#Region "DB Tabellendaten löschen (_0000_)"
    ''' <summary>
    ''' Empties ACCTracks with a single unfiltered DELETE. The InsertEntries_TB_ACCTracks functions
    ''' add rows without checking for existing ones, so this is the only step shown that keeps
    ''' repeated inserts from piling up duplicate tracks.
    ''' </summary>
    Public Function DeleteEntries_TB_ACCTracks_0000() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(0) As String

        ' DELETE * FROM is the Access SQL form. The statement goes through DBInsertDaten, the same
        ' helper used for inserts, so that helper is relied on to run deletes too.
        strSQL(0) = "DELETE * FROM " & strTabelle


        ' With strSQL(0), GetUpperBound(0) is 0, so the loop runs exactly once; it keeps the same
        ' shape as the multi-statement functions below.
        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                DeleteEntries_TB_ACCTracks_0000 = False
                Exit Function

            End If

        Next


        DeleteEntries_TB_ACCTracks_0000 = True

    End Function
#End Region
#Region "DB Tabellendaten erstellen (_1xx00_)"
    ''' <summary>
    ''' Seeds the Version table with its first row, Version 4100. The UpdateEntries_TB_Version
    ''' functions only change existing rows and insert nothing, so without this row they have
    ''' nothing to update.
    ''' </summary>
    Public Function InsertEntries_TB_Version_4100() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        ' Version and Stand are written as unquoted integer literals matching their Integer
        ' columns, while Autor is quoted text.
        strSQL(0) = "INSERT INTO " & strTabelle & " (Autor, Version, Stand) " &
                              "VALUES('SelbeVio', 4100 , 20201112)"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_Version_4100 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_Version_4100 = True

    End Function
    ''' <summary>
    ''' Adds twelve ACCTracks rows, leaving ID to the table since the insert names no ID column.
    ''' Every row carries Saisson 2020 and a track key ending in _2020.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_4200() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        ' Declaring strSQL(11) gives 12 slots, indices 0 to 11. GetUpperBound(0) returns 11, so
        ' the loop runs 12 times, and a thirteenth statement needs the bound raised, or assigning
        ' strSQL(12) throws.
        Dim strSQL(11) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'monza_2020', 'Monza 2020')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'zolder_2020', 'Zolder 2020')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'brands_hatch_2020', 'Brands Hatch 2020')"
        strSQL(3) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'silverstone_2020', 'Silverstone 2020')"
        strSQL(4) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'paul_ricard_2020', 'Paul Ricard 2020')"
        strSQL(5) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'misano_2020', 'Misano 2020')"
        strSQL(6) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'spa_2020', 'Spa 2020')"
        strSQL(7) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'nurburgring_2020', 'Nürburgring 2020')"
        strSQL(8) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'barcelona_2020', 'Barcelona 2020')"
        strSQL(9) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'hungaroring_2020', 'Hungaroring 2020')"
        strSQL(10) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('ACC', 2020 , 'zandvoort_2020', 'Zandvoort 2020')"
        ' The last row uses Pack 'DLCWD' while the first eleven use 'ACC', so code filtering
        ' tracks by Pack sees this one separately.
        strSQL(11) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " &
                            "VALUES('DLCWD', 2020 , 'imola_2020', 'Imola 2020')"


        ' The loop stops at the first statement DBInsertDaten reports as failed. Rows added by
        ' earlier iterations are not removed here, so a rerun after a partial failure starts with
        ' some of these tracks already present.
        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_4200 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_4200 = True

    End Function
    ''' <summary>
    ''' Adds two DataCars rows with the explicit IDs 24 and 25. Because the IDs are fixed literals,
    ''' running this twice tries to insert the same IDs again.
    ''' </summary>
    Public Function InsertEntries_TB_DataCars_4200() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "DataCars"
        Dim strSQL(1) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(24, 'Ferrari 488 GT3 Evo 2020')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(25, 'Mercedes-AMG GT3 2020')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_DataCars_4200 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_DataCars_4200 = True

    End Function
    ''' <summary>
    ''' Seeds ACCSession with three rows. ID is that table's primary key, so a second run violates
    ''' it on ID 1 and the function returns whatever DBInsertDaten reports for that first statement.
    ''' </summary>
    Public Function InsertEntries_TB_ACCSession_4300() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCSession"
        Dim strSQL(2) As String


        ' SessionTyp gets the one-letter code and TSession the readable name, fitting the TEXT(5)
        ' and TEXT(255) columns from New_TB_ACCSession_4300.
        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, SessionTyp, TSession) " & "VALUES(1, 'P','Practice')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (ID, SessionTyp, TSession) " & "VALUES(2, 'Q','Qualifying')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (ID, SessionTyp, TSession) " & "VALUES(3, 'R','Race')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCSession_4300 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCSession_4300 = True

    End Function
    ''' <summary>
    ''' Seeds ACCWeekend with IDs 1 to 3, each with the same number in WeekendID. As with
    ''' ACCSession, the INTEGER primary key rejects a second run.
    ''' </summary>
    Public Function InsertEntries_TB_ACCWeekend_4300() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCWeekend"
        Dim strSQL(2) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, WeekendID, TWeekend) " & "VALUES(1, 1,'Friday')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (ID, WeekendID, TWeekend) " & "VALUES(2, 2,'Saturday')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (ID, WeekendID, TWeekend) " & "VALUES(3, 3,'Sunday')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCWeekend_4300 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCWeekend_4300 = True

    End Function
    ''' <summary>
    ''' Adds three ACCTracks rows in Pack 'DLCBritishGT' with Saisson 2019 and track keys ending in
    ''' _2019, using the same ID-less insert form as InsertEntries_TB_ACCTracks_4200.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_4400() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(2) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2019,'donington_2019', 'Donington Park 2019')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2019,'snetterton_2019', 'Snetterton 300 2019')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2019,'oulton_park_2019', 'Oulton Park 2019')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_4400 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_4400 = True

    End Function
    ''' <summary>
    ''' Adds seven rows with Saisson 2020: four in Pack 'DLCINTC' and three in 'DLCBritishGT'. The
    ''' latter three name the same circuits as InsertEntries_TB_ACCTracks_4400 but with _2020 keys,
    ''' so both sets can coexist.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_4410() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(6) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 2020,'kyalami_2020', 'Kyalami 2020')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 2020,'mount_panorama_2020', 'Mount Panorama 2020')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 2020,'suzuka_2020', 'Suzuka 2020')"
        strSQL(3) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 2020,'laguna_seca_2020', 'Laguna Seca 2020')"
        strSQL(4) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2020,'donington_2020', 'Donington Park 2020')"
        strSQL(5) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2020,'snetterton_2020', 'Snetterton 300 2020')"
        strSQL(6) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 2020,'oulton_park_2020', 'Oulton Park 2020')"


        ' strSQL(6) holds seven statements; GetUpperBound(0) is 6, so i runs 0 through 6.
        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_4410 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_4410 = True

    End Function
    ''' <summary>
    ''' Adds nineteen tracks with Saisson 0 and keys without a year suffix, whereas the earlier
    ''' track functions put the year into both Saisson and the key. After
    ''' DeleteEntries_TB_ACCTracks_0000, this set alone can fill the table.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_5000() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(18) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'monza', 'Monza')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'zolder', 'Zolder')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'brands_hatch', 'Brands Hatch')"
        strSQL(3) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'silverstone', 'Silverstone')"
        strSQL(4) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'paul_ricard', 'Paul Ricard')"
        strSQL(5) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'misano', 'Misano')"
        strSQL(6) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'spa', 'Spa')"
        strSQL(7) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'nurburgring', 'Nürburgring')"
        strSQL(8) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'barcelona', 'Barcelona')"
        strSQL(9) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'hungaroring', 'Hungaroring')"
        strSQL(10) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('ACC', 0,'zandvoort', 'Zandvoort')"
        strSQL(11) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 0,'kyalami', 'Kyalami')"
        strSQL(12) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 0,'mount_panorama', 'Mount Panorama')"
        strSQL(13) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 0,'suzuka', 'Suzuka')"
        strSQL(14) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 0,'laguna_seca', 'Laguna Seca')"
        strSQL(15) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCINTC', 0,'imola', 'Imola')"
        strSQL(16) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 0,'oulton_park', 'Oulton Park')"
        strSQL(17) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 0,'donington', 'Donington Park')"
        strSQL(18) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCBritishGT', 0,'snetterton', 'Snetterton')"


        ' A failure partway keeps what came before it. For example, a failure at i = 12 leaves
        ' rows 0 to 11 inserted and returns False.
        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_5000 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_5000 = True

    End Function
    ''' <summary>
    ''' Inserts one DataCars row without a loop. i is never assigned, so it keeps the Integer
    ''' default 0, and strSQL(i) reads strSQL(0), the only slot.
    ''' </summary>
    Public Function InsertEntries_TB_DataCars_5000() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "DataCars"
        Dim strSQL(0) As String

        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(30, 'BMW M4 GT3')"

        If DBInsertDaten(strSQL(i)) = False Then

            InsertEntries_TB_DataCars_5000 = False
            Exit Function

        End If


        InsertEntries_TB_DataCars_5000 = True

    End Function
    ''' <summary>
    ''' Adds five DataCars rows with IDs 26 to 29 and 31. ID 30 comes from
    ''' InsertEntries_TB_DataCars_5000, so together with that function and
    ''' InsertEntries_TB_DataCars_4200, each ID from 24 to 31 is inserted exactly once.
    ''' </summary>
    Public Function InsertEntries_TB_DataCars_5300() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "DataCars"
        Dim strSQL(4) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(26, 'Ferrari 488 GT3 Challenge Evo')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(27, 'BMW M2 CS Racing')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(28, 'Porsche 911 GT3 Cup (Type 992)')"
        strSQL(3) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(29, 'Lamborghini Huracán Super Trofeo EVO2')"
        strSQL(4) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(31, 'Audi R8 LMS GT3 evo II')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_DataCars_5300 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_DataCars_5300 = True

    End Function
    ''' <summary>
    ''' Adds three tracks in Pack 'DLCAmerica' with Saisson 0, using the year-free key form of
    ''' InsertEntries_TB_ACCTracks_5000.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_5400() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(2) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCAmerica', 0,'cota', 'COTA')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCAmerica', 0,'indianapolis', 'Indianapolis')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLCAmerica', 0,'watkins_glen', 'Watkins Glen')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_5400 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_5400 = True

    End Function
    ''' <summary>
    ''' Adds DataCars IDs 32 to 34, following on from 31. If DBInsertDaten reports one statement as
    ''' failed, the later cars in the list are not attempted.
    ''' </summary>
    Public Function InsertEntries_TB_DataCars_5500() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "DataCars"
        Dim strSQL(2) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(32, 'Ferrari 296 GT3')"
        strSQL(1) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(33, 'Lamborghini Huracan Evo2')"
        strSQL(2) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(34, 'Porsche 992 GT3 R')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_DataCars_5500 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_DataCars_5500 = True

    End Function
    ''' <summary>
    ''' Adds one track, Pack 'DLC2023GTWCP'; with a single element, the loop body runs once.
    ''' </summary>
    Public Function InsertEntries_TB_ACCTracks_5500() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(0) As String


        strSQL(0) = "INSERT INTO " & strTabelle & " (Pack, Saisson, Track, Trackname) " & "VALUES('DLC2023GTWCP', 0,'valencia', 'Valencia')"


        For i = 0 To strSQL.GetUpperBound(0)

            If DBInsertDaten(strSQL(i)) = False Then

                InsertEntries_TB_ACCTracks_5500 = False
                Exit Function

            End If

        Next


        InsertEntries_TB_ACCTracks_5500 = True

    End Function
    ''' <summary>
    ''' Inserts DataCars ID 35 the same way as InsertEntries_TB_DataCars_5000: there is no loop, and
    ''' the unassigned i is 0, so strSQL(i) is the single statement.
    ''' </summary>
    Public Function InsertEntries_TB_DataCars_5530() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "DataCars"
        Dim strSQL(0) As String

        strSQL(0) = "INSERT INTO " & strTabelle & " (ID, Fahrzeug) " & "VALUES(35, 'McLaren 720S GT3 Evo 2023')"

        If DBInsertDaten(strSQL(i)) = False Then

            InsertEntries_TB_DataCars_5530 = False
            Exit Function

        End If


        InsertEntries_TB_DataCars_5530 = True

    End Function
#End Region
#Region "DB Tabellendaten updaten (_4100_)"
    ''' <summary>
    ''' Rewrites the version row to Version 4200, the suffix shared with the ACCTracks and DataCars
    ''' steps named _4200. The statement has no WHERE clause, so if Version held two rows, both
    ''' would receive the same values.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_4200() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        ' Updates go through DBDatenUpdate rather than DBInsertDaten, while the DELETE in
        ' DeleteEntries_TB_ACCTracks_0000 is sent through DBInsertDaten.
        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 4200 , Stand = 20201118 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_4200 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_4200 = True

    End Function
    ''' <summary>
    ''' Sets Pack 'DLCINTC' on four ACCTracks rows picked by the fixed IDs 23 to 26. A missing ID
    ''' only makes its UPDATE match no row, and whether DBDatenUpdate counts that as failure is up
    ''' to that helper.
    ''' </summary>
    Public Function UpdateEntries_TB_ACCTracks_4200() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "ACCTracks"
        Dim strSQL(3) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Pack = 'DLCINTC' WHERE ID = 23"
        strSQL(1) = "UPDATE " & strTabelle & " SET Pack = 'DLCINTC' WHERE ID = 24"
        strSQL(2) = "UPDATE " & strTabelle & " SET Pack = 'DLCINTC' WHERE ID = 25"
        strSQL(3) = "UPDATE " & strTabelle & " SET Pack = 'DLCINTC' WHERE ID = 26"

        ' Each ID has its own statement. If the one for ID 25 fails, IDs 23 and 24 are already
        ' changed and 26 is left untouched.
        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_ACCTracks_4200 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_ACCTracks_4200 = True

    End Function
    ''' <summary>
    ''' Sets the version row to 4300, the suffix shared by the ACCLB table creators, the two drops,
    ''' and the ACCSession and ACCWeekend creators and seeds.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_4300() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 4300 , Stand = 20201210 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_4300 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_4300 = True

    End Function
    ''' <summary>
    ''' Sets Version 4400, the suffix of InsertEntries_TB_ACCTracks_4400. Every version update here
    ''' writes Version and Stand in one statement, so the two columns change together.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_4400() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 4400 , Stand = 20200210 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_4400 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_4400 = True

    End Function
    ''' <summary>
    ''' Sets Version 4410, the suffix of InsertEntries_TB_ACCTracks_4410, through the same
    ''' unfiltered single-statement update.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_4410() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 4410 , Stand = 20200408 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_4410 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_4410 = True

    End Function
    ''' <summary>
    ''' Sets Version 5000, matching InsertEntries_TB_ACCTracks_5000 and
    ''' InsertEntries_TB_DataCars_5000.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5000() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5000 , Stand = 20211124 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5000 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5000 = True

    End Function
    ''' <summary>
    ''' Sets Version 5100, the suffix of New_TB_AutoRunServer_5100, the only function besides this
    ''' one that carries that number.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5100() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5100 , Stand = 20211213 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5100 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5100 = True

    End Function
    ''' <summary>
    ''' Sets Version 5300, matching InsertEntries_TB_DataCars_5300.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5300() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5300 , Stand = 20220223 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5300 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5300 = True

    End Function
    ''' <summary>
    ''' Sets Version 5400, matching InsertEntries_TB_ACCTracks_5400.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5400() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5400 , Stand = 20220630 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5400 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5400 = True

    End Function
    ''' <summary>
    ''' Sets Version 5500, matching both InsertEntries_TB_DataCars_5500 and
    ''' InsertEntries_TB_ACCTracks_5500.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5500() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5500 , Stand = 20230413 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5500 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5500 = True

    End Function
    ''' <summary>
    ''' Sets Version 5530, the highest value this module writes, matching
    ''' InsertEntries_TB_DataCars_5530. A further step would follow the same one-statement pattern
    ''' with its own number.
    ''' </summary>
    Public Function UpdateEntries_TB_Version_5530() As Boolean

        Dim i As Integer
        Dim strTabelle As String = "Version"
        Dim strSQL(0) As String


        strSQL(0) = "UPDATE " & strTabelle & " SET Version = 5530 , Stand = 20230613 "

        For i = 0 To strSQL.GetUpperBound(0)

            If DBDatenUpdate(strSQL(i)) = False Then

                UpdateEntries_TB_Version_5530 = False
                Exit Function

            End If

        Next


        UpdateEntries_TB_Version_5530 = True

    End Function
#End Region
End Module
End Namespace
