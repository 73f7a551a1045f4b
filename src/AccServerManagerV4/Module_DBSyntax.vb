' Checks a database's structure against fixed expectations for several schema levels: which tables
' exist, how many columns each table has, and which named fields each table holds. The table and
' column-count routines follow the same sequence. Each opens with DBConnect, walks a literal name
' list calling DBTableExist or DBTableColums, writes localized messages into RTF_Box1 on
' Form_Datenbank, and finishes with DBConnectClose. The table routines return True only when
' nothing was missing, while the column-count routines return nothing and report solely through
' that text box. The FieldValid_TB_ functions each cover one table, call no connect or close
' routine themselves, and stop at the first field DBFieldExists does not find; one further routine
' writes fixed values into every row of a given table through DBDatenUpdate.
Namespace AccServerManagerV4
''' <summary>
''' As a Module it holds no fields, so its members share no state; every call starts from its own
''' fresh locals and leaves nothing behind apart from text added to RTF_Box1 and any database
''' update.
''' </summary>
Module Module_DBSyntax

#Region "Database Syntax Validation"


    ' #################################### TABELLEN VALIDIERUNG #################################

    Public Function DBTablesValidStd() As Boolean

        ' Returns True only when DBTableExist finds every name in the list. Each absent table adds
        ' one localized line to RTF_Box1 and raises LogCount, so the result is simply whether
        ' LogCount is still zero at the end.
        Dim TestTableCount As Integer
        Dim LogCount As Integer
        Dim ArrayCount As Integer
        Dim Tablename As String
        Dim LogText As String

        ' Every base table is listed once, ACCTracks included, matching the tables that
        ' TableColumCountValidStd expects.
        Dim ArrayTBLName() As String = {"ACCBopLaws",
            "ACCBopListen", "ACCEntrylist",
            "ACCEntryTeam", "ACCFahrer",
            "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1",
            "Cup_2", "Cup_3",
            "Cup_4", "Cup_5", "Cup_6",
            "DataCars", "DataCat", "DataCups",
            "DataFahrer", "DataNation",
            "DataTeam", "LBoard",
            "QErgebnis", "QGesamtMittel", "QMittelwert"}


        ' The connection is opened before the first DBTableExist call and closed only after the
        ' summary line is written, so all the lookups happen between these two calls.
        DBConnect()


        ' Both counters are locals and start at zero on every call. LogCount counts missing
        ' tables, while TestTableCount only ever ends up as the length of the list.
        TestTableCount = 0
        LogCount = 0

        For ArrayCount = 0 To ArrayTBLName.GetUpperBound(0)

            Tablename = ArrayTBLName(ArrayCount)

            ' For a missing table the message is the DBTabelle text, the table name and the
            ' errornoexist text, joined by spaces. The loop carries on afterwards, so one run
            ' lists every absent table rather than stopping at the first.
            If Not DBTableExist(Tablename) Then

                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next
        ArrayCount = 0


        ' TestTableCount becomes the number of entries checked, not the number found. Here 24
        ' entries give GetUpperBound 23, plus 1 = 24.
        TestTableCount = TestTableCount + ArrayTBLName.GetUpperBound(0) + 1

        ' The summary is written whether or not anything was missing, so it states how many tables
        ' were checked, not how many passed. With two tables missing, for example, the box shows
        ' two error lines followed by this line with 24, and the function returns False.
        LogText = My.Resources.Resources_Lang.DBTableTestFinish & " " & TestTableCount
        Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        ' The close comes after the summary and before either return, so the pass case and the
        ' fail case both reach it.
        DBConnectClose()

        ' One missing table or many give the same False. The caller learns the number and the
        ' names only from the text in RTF_Box1.
        If LogCount = 0 Then : Return True
        Else : Return False
        End If

    End Function
    ''' <summary>
    ''' Same open, check, log, close sequence as DBTablesValidStd, run over 25 names: the 24 base
    ''' tables plus Version.
    ''' </summary>
    Public Function DBTablesValid4100() As Boolean

        Dim TestTableCount As Integer
        Dim LogCount As Integer
        Dim ArrayCount As Integer
        Dim Tablename As String
        Dim LogText As String

        ' This is the Std list with Version appended. It matches the DBTablesValid4200 list name
        ' for name, and each level keeps its own literal copy, so a table that several levels
        ' should require must be added to each of those lists.
        Dim ArrayTBLName() As String = {"ACCBopLaws",
            "ACCBopListen", "ACCEntrylist",
            "ACCEntryTeam", "ACCFahrer",
            "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1",
            "Cup_2", "Cup_3",
            "Cup_4", "Cup_5", "Cup_6",
            "DataCars", "DataCat", "DataCups",
            "DataFahrer", "DataNation",
            "DataTeam", "LBoard",
            "QErgebnis", "QGesamtMittel", "QMittelwert",
            "Version"}


        DBConnect()


        TestTableCount = 0
        LogCount = 0

        For ArrayCount = 0 To ArrayTBLName.GetUpperBound(0)

            Tablename = ArrayTBLName(ArrayCount)

            ' A missing Version table fails this level even when all 24 base tables exist, because
            ' LogCount becomes 1 and the result is False.
            If Not DBTableExist(Tablename) Then

                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next
        ArrayCount = 0


        ' With 25 entries GetUpperBound returns 24, so the summary reports 25.
        TestTableCount = TestTableCount + ArrayTBLName.GetUpperBound(0) + 1

        LogText = My.Resources.Resources_Lang.DBTableTestFinish & " " & TestTableCount
        Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        DBConnectClose()

        If LogCount = 0 Then : Return True
        Else : Return False
        End If

    End Function
    ''' <summary>
    ''' Checks exactly the same 25 names as DBTablesValid4100, so for the same database both
    ''' functions return the same result and write the same lines.
    ''' </summary>
    Public Function DBTablesValid4200() As Boolean

        Dim TestTableCount As Integer
        Dim LogCount As Integer
        Dim ArrayCount As Integer
        Dim Tablename As String
        Dim LogText As String

        ' A separate copy of the 4100 list; editing only one of the two lets the levels drift
        ' apart.
        Dim ArrayTBLName() As String = {"ACCBopLaws",
            "ACCBopListen", "ACCEntrylist",
            "ACCEntryTeam", "ACCFahrer",
            "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1",
            "Cup_2", "Cup_3",
            "Cup_4", "Cup_5", "Cup_6",
            "DataCars", "DataCat", "DataCups",
            "DataFahrer", "DataNation",
            "DataTeam", "LBoard",
            "QErgebnis", "QGesamtMittel", "QMittelwert",
            "Version"}


        DBConnect()


        TestTableCount = 0
        LogCount = 0

        For ArrayCount = 0 To ArrayTBLName.GetUpperBound(0)

            Tablename = ArrayTBLName(ArrayCount)

            If Not DBTableExist(Tablename) Then

                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next
        ArrayCount = 0


        ' The result here is 25, as in the 4100 check.
        TestTableCount = TestTableCount + ArrayTBLName.GetUpperBound(0) + 1

        LogText = My.Resources.Resources_Lang.DBTableTestFinish & " " & TestTableCount
        Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        DBConnectClose()

        If LogCount = 0 Then : Return True
        Else : Return False
        End If

    End Function
    Public Function DBTablesValid4300() As Boolean

        ' Adds the fourteen leaderboard, session and weekend tables to the 4100 list. That makes
        ' 39 entries in all, each distinct.
        Dim TestTableCount As Integer
        ' With 39 names, a database holding only the 25 older tables gets 14 missing-table lines
        ' and a False result, while the summary still reports 39.
        Dim LogCount As Integer
        Dim ArrayCount As Integer
        Dim Tablename As String
        Dim LogText As String

        Dim ArrayTBLName() As String = {"ACCBopLaws",
            "ACCBopListen", "ACCEntrylist",
            "ACCEntryTeam", "ACCFahrer",
            "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1",
            "Cup_2", "Cup_3",
            "Cup_4", "Cup_5", "Cup_6",
            "DataCars", "DataCat", "DataCups",
            "DataFahrer", "DataNation",
            "DataTeam", "LBoard",
            "QErgebnis", "QGesamtMittel", "QMittelwert",
            "Version",
            "ACCLBBestSplit",
            "ACCLBCar",
            "ACCLBCurDriver",
            "ACCLBDriver",
            "ACCLBDriverTotalTime",
            "ACCLBLaps",
            "ACCLBLapSplit",
            "ACCLBLastSplits",
            "ACCLBoard",
            "ACCLBoardLines",
            "ACCLBPenalties",
            "ACCLBPostPenalties",
            "ACCSession",
            "ACCWeekend"}

        DBConnect()


        TestTableCount = 0
        LogCount = 0

        For ArrayCount = 0 To ArrayTBLName.GetUpperBound(0)

            Tablename = ArrayTBLName(ArrayCount)

            ' Each newer table that is absent gets its own line, so the log shows exactly which of
            ' the fourteen a partial schema lacks.
            If Not DBTableExist(Tablename) Then

                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next
        ArrayCount = 0


        ' 39 entries give GetUpperBound 38, so the summary reports 39.
        TestTableCount = TestTableCount + ArrayTBLName.GetUpperBound(0) + 1

        LogText = My.Resources.Resources_Lang.DBTableTestFinish & " " & TestTableCount
        Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        DBConnectClose()

        If LogCount = 0 Then : Return True
        Else : Return False
        End If

    End Function


    ' #################################### TABELLEN SPALTEN VALIDIERUNG #################################

    Public Sub TableColumCountValidStd()

        ' Compares the column count that DBTableColums returns for each listed table with the
        ' expected count. As a Sub it gives the caller nothing to test, so any pass or fail
        ' decision has to be read from RTF_Box1.
        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        ' ColumCount is filled from the text in the array's second column, and the implicit
        ' conversion turns it into a number on assignment; for example "12" for ACCEntryTeam
        ' becomes 12.
        Dim ColumCount As Integer

        ' Each row is {table name, expected column count as text}. Like the table-existence
        ' list, this one contains ACCTracks and lists ACCTeamFahrer once.
        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"}}

        ' DBConnect comes before every DBTableColums call, and DBConnectClose follows the last one
        ' and the summary line.
        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        ' ArrayCount walks dimension 0 of the array; column 0 of each row holds the table name and
        ' column 1 the expected count.
        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ' The comparison is exact, so a table with too few columns fails just as one with too
            ' many does.
            ColumCount3 = DBTableColums(Tablename2)

            ' A mismatch writes two lines: first the generic dbcolumcountfail text, then the table
            ' name and the actual count after a tab. The expected count is not printed. For
            ' example, if ACCBopLaws has 5 columns instead of 6, the second line reads the
            ' DBTabelle text, "ACCBopLaws:", a tab and 5.
            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        ' The OK line, tagged " Std", appears only when every row matched. After any mismatch the
        ' log holds just the failure pairs, with no summary.
        If LogCount = 0 Then

            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " Std"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub
    ''' <summary>
    ''' Same comparison as TableColumCountValidStd over 25 rows: the 24 base tables plus Version
    ''' with 3 columns.
    ''' </summary>
    Public Sub TableColumCountValid4100()

        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        Dim ColumCount As Integer

        ' Version is expected to have 3 columns, the same number of names that
        ' FieldValid_TB_Version looks for.
        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"},
                {"Version", "3"}}

        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        ' A table that does not exist is not skipped. Its row still goes to DBTableColums like any
        ' other, so missing tables are better found with the matching DBTablesValid function.
        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ColumCount3 = DBTableColums(Tablename2)

            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        If LogCount = 0 Then

            ' The " 4100" suffix sets this level's success line apart from the other levels' lines
            ' in the shared text box.
            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " 4100"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub
    ''' <summary>
    ''' Row for row the same expectations as TableColumCountValid4100, so the two Subs differ only
    ''' in the tag on their success line.
    ''' </summary>
    Public Sub TableColumCountValid4200()


        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        Dim ColumCount As Integer

        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"},
                {"Version", "3"}}

        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ColumCount3 = DBTableColums(Tablename2)

            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        If LogCount = 0 Then

            ' Because the lists match, a database that passes the 4100 count check also passes
            ' this one, and the reverse holds too.
            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " 4200"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub
    ''' <summary>
    ''' Extends the 4100 expectations with 14 rows for the leaderboard, session and weekend tables,
    ''' 39 rows in all. The 25 older rows must still match, so a change to an older table fails this
    ''' check as well as the older ones.
    ''' </summary>
    Public Sub TableColumCountValid4300()


        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        Dim ColumCount As Integer

        ' The widest rows are ACCLBoardLines with 26 and ACCLBoard with 18. These equal the number
        ' of names checked by FieldValid_TB_ACCLBoardLines and FieldValid_TB_ACCLBoard.
        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"},
                {"Version", "3"},
                {"ACCLBBestSplit", "5"},
                {"ACCLBCar", "9"},
                {"ACCLBCurDriver", "6"},
                {"ACCLBDriver", "7"},
                {"ACCLBDriverTotalTime", "4"},
                {"ACCLBLaps", "17"},
                {"ACCLBLapSplit", "6"},
                {"ACCLBLastSplits", "5"},
                {"ACCLBoard", "18"},
                {"ACCLBoardLines", "26"},
                {"ACCLBPenalties", "8"},
                {"ACCLBPostPenalties", "8"},
                {"ACCSession", "3"},
                {"ACCWeekend", "3"}}

        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ' One DBTableColums lookup per row means 39 lookups between DBConnect and
            ' DBConnectClose.
            ColumCount3 = DBTableColums(Tablename2)

            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        If LogCount = 0 Then

            ' The success line is written only when LogCount is still zero after all 39 rows.
            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " 4300"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub
    ''' <summary>
    ''' Uses the same 39 rows and the same expected counts as TableColumCountValid4300, so no column
    ''' count differs between these two levels.
    ''' </summary>
    Public Sub TableColumCountValid4400()


        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        Dim ColumCount As Integer

        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"},
                {"Version", "3"},
                {"ACCLBBestSplit", "5"},
                {"ACCLBCar", "9"},
                {"ACCLBCurDriver", "6"},
                {"ACCLBDriver", "7"},
                {"ACCLBDriverTotalTime", "4"},
                {"ACCLBLaps", "17"},
                {"ACCLBLapSplit", "6"},
                {"ACCLBLastSplits", "5"},
                {"ACCLBoard", "18"},
                {"ACCLBoardLines", "26"},
                {"ACCLBPenalties", "8"},
                {"ACCLBPostPenalties", "8"},
                {"ACCSession", "3"},
                {"ACCWeekend", "3"}}

        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ColumCount3 = DBTableColums(Tablename2)

            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        If LogCount = 0 Then

            ' Success is reported as DBcolumCountOK followed by " 4400".
            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " 4400"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub
    ''' <summary>
    ''' Again the same rows as the 4300 and 4400 checks. This Sub writes the same messages as those
    ''' two, apart from the " 4410" tag.
    ''' </summary>
    Public Sub TableColumCountValid4410()


        Dim LogCount As Integer
        Dim ArrayCount As Integer

        Dim LogText As String
        Dim ColumCount As Integer

        Dim ArrayDBCheck As String(,) = {{"ACCBopLaws", "6"},
                {"ACCBopListen", "3"},
                {"ACCEntrylist", "5"},
                {"ACCEntryTeam", "12"},
                {"ACCFahrer", "5"},
                {"ACCTeam", "3"},
                {"ACCTeamFahrer", "6"},
                {"ACCTracks", "5"},
                {"Cup_1", "7"},
                {"Cup_2", "7"},
                {"Cup_3", "7"},
                {"Cup_4", "7"},
                {"Cup_5", "7"},
                {"Cup_6", "7"},
                {"DataCars", "2"},
                {"DataCat", "2"},
                {"DataCups", "3"},
                {"DataFahrer", "7"},
                {"DataNation", "2"},
                {"DataTeam", "9"},
                {"LBoard", "4"},
                {"QErgebnis", "15"},
                {"QGesamtMittel", "8"},
                {"QMittelwert", "11"},
                {"Version", "3"},
                {"ACCLBBestSplit", "5"},
                {"ACCLBCar", "9"},
                {"ACCLBCurDriver", "6"},
                {"ACCLBDriver", "7"},
                {"ACCLBDriverTotalTime", "4"},
                {"ACCLBLaps", "17"},
                {"ACCLBLapSplit", "6"},
                {"ACCLBLastSplits", "5"},
                {"ACCLBoard", "18"},
                {"ACCLBoardLines", "26"},
                {"ACCLBPenalties", "8"},
                {"ACCLBPostPenalties", "8"},
                {"ACCSession", "3"},
                {"ACCWeekend", "3"}}

        DBConnect()


        Dim Tablename2 As String
        Dim ColumCount3 As Integer

        LogCount = 0

        For ArrayCount = 0 To ArrayDBCheck.GetUpperBound(0)

            Tablename2 = ArrayDBCheck(ArrayCount, 0)
            ColumCount = ArrayDBCheck(ArrayCount, 1)
            ColumCount3 = DBTableColums(Tablename2)

            ' As in the other count checks, the failure text names the table and its actual count,
            ' not the count expected for this level.
            If Not ColumCount = ColumCount3 Then

                LogText = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogText = My.Resources.Resources_Lang.DBTabelle & " " & Tablename2 & ": " & vbTab & ColumCount3
                Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)
                LogCount = LogCount + 1

            End If

        Next

        If LogCount = 0 Then

            LogText = My.Resources.Resources_Lang.DBcolumCountOK & " 4410"
            Form_Datenbank.RTF_Box1.AppendText(LogText & Environment.NewLine)

        End If

        DBConnectClose()

    End Sub


    ' #################################### FELD VALIDIERUNG #################################

    ' ############### STD ##########################

    Public Function FieldValid_TB_Version() As Boolean

        ' Returns True only if DBFieldExists confirms all three names on Version. The first
        ' missing name returns False at once, so the names after it are not checked and the caller
        ' cannot tell which one failed. Nothing is written to RTF_Box1.
        Dim Feldname() As String = New String() {"Autor", "Version", "Stand"}
        Dim COUNT As Integer
        Dim Tablename As String = "Version"

        ' Only presence is tested. A table with additional columns still passes here; the
        ' column-count Subs are what compare the total.
        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Checks five names, while every column-count list expects six columns for ACCBopLaws. Passing
    ''' here therefore says nothing about the count check.
    ''' </summary>
    Public Function FieldValid_TB_ACCBopLaws() As Boolean

        Dim Feldname() As String = New String() {"ID_BopListe",
            "BopTrack", "BopCarID",
            "BopBalast", "BopRestrictor"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCBopLaws"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Three names, equal to the 3 columns the count lists expect for ACCBopListen.
    ''' </summary>
    Public Function FieldValid_TB_ACCBopListen() As Boolean

        Dim Feldname() As String = New String() {"ID",
            "BopName", "BopBeschreibung"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCBopListen"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Five names, equal to the expected count of 5. ID_BoP is the last name checked, so it is only
    ''' reached when the other four exist.
    ''' </summary>
    Public Function FieldValid_TB_ACCEntrylist() As Boolean

        Dim Feldname() As String = New String() {"ID",
            "EName", "EBeschreibung",
            "ForceEL", "ID_BoP"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCEntrylist"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' All 12 expected columns are named here. Each name, including CastomCar and the three
    ''' Override fields, is passed to DBFieldExists exactly as spelled.
    ''' </summary>
    Public Function FieldValid_TB_ACCEntryTeam() As Boolean

        Dim Feldname() As String = New String() {"ID", "ID_EntryList",
            "Teamname", "Startnummer",
            "GridPos", "ForcedCarmodel",
            "CastomCar", "BoP_Balast",
            "BoP_Restrictor", "OverrideCar",
            "OverrideDriver", "OverrideAdmin"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCEntryTeam"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' SteamID comes first in the list, so a table that lacks it fails on the first call without
    ''' any further lookups.
    ''' </summary>
    Public Function FieldValid_TB_ACCFahrer() As Boolean

        Dim Feldname() As String = New String() {"SteamID", "Kurz",
            "Vorname", "Nachname",
            "Nation"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCFahrer"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same loop as the other field checks, run over the list held in ArrayFields; its three names
    ''' equal the expected count of 3.
    ''' </summary>
    Public Function FieldValid_TB_ACCTeam() As Boolean

        Dim ArrayFields() As String = New String() {"ID", "Teamname", "NationID"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCTeam"

        For COUNT = 0 To ArrayFields.GetUpperBound(0)

            If Not DBFieldExists(Tablename, ArrayFields(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Six names, equal to the 6 columns expected for ACCTeamFahrer. ID_Team and ID_Steam are
    ''' checked after ID, in list order.
    ''' </summary>
    Public Function FieldValid_TB_ACCTeamFahrer() As Boolean

        Dim Feldname() As String = New String() {"ID", "ID_Team",
            "TPos", "ID_Steam",
            "ID_Kategorie", "ID_Cup"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCTeamFahrer"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCTracks() As Boolean

        ' ACCTracks has an expected count in every column-count list and appears in every
        ' table-existence list.
        Dim Feldname() As String = New String() {"ID",
            "Pack",
            "Saisson",
            "Track",
            "Trackname"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCTracks"

        ' Saisson and Trackname are checked as spelled. The five names equal the five columns the
        ' count lists expect.
        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Cup_1 to Cup_6 use the same seven names, which equal the 7 columns each count list expects.
    ''' A change to the cup layout therefore means updating all six functions and every count list
    ''' together.
    ''' </summary>
    Public Function FieldValid_TB_Cup_1() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_1"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same seven names as the Cup_1 check, applied to Cup_2.
    ''' </summary>
    Public Function FieldValid_TB_Cup_2() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_2"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same seven names, applied to Cup_3. The first missing name ends the check with False.
    ''' </summary>
    Public Function FieldValid_TB_Cup_3() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_3"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same seven names, applied to Cup_4.
    ''' </summary>
    Public Function FieldValid_TB_Cup_4() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_4"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same seven names, applied to Cup_5.
    ''' </summary>
    Public Function FieldValid_TB_Cup_5() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_5"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Same seven names, applied to Cup_6, the last table in the cup group.
    ''' </summary>
    Public Function FieldValid_TB_Cup_6() As Boolean

        Dim Feldname() As String = New String() {"ID", "Cup",
            "SteamID",
            "SName", "SVorname",
            "SGMittel1", "SGMittel2"}
        Dim COUNT As Integer
        Dim Tablename As String = "Cup_6"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Two names for a table that the count lists expect to have exactly 2 columns.
    ''' </summary>
    Public Function FieldValid_TB_DataCars() As Boolean

        Dim Feldname() As String = New String() {"ID", "Fahrzeug"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataCars"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Two names, ID and Kategorie, equal to the expected count of 2.
    ''' </summary>
    Public Function FieldValid_TB_DataCat() As Boolean

        Dim Feldname() As String = New String() {"ID", "Kategorie"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataCat"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Checks ID, CUp with that capitalisation, and CupID, which equals the 3 expected columns.
    ''' </summary>
    Public Function FieldValid_TB_DataCups() As Boolean

        Dim Feldname() As String = New String() {"ID", "CUp", "CupID"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataCups"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Seven names, Kathegorie included as spelled, equal to the 7 columns expected for DataFahrer.
    ''' </summary>
    Public Function FieldValid_TB_DataFahrer() As Boolean

        Dim Feldname() As String = New String() {"SteamID", "Kurz", "Vorname", "Nachname", "Kathegorie", "TeamID", "TPos"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataFahrer"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Two names, equal to the expected count for DataNation.
    ''' </summary>
    Public Function FieldValid_TB_DataNation() As Boolean

        Dim Feldname() As String = New String() {"ID", "Nation"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataNation"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Nine names, including Elist-ID with its hyphen, equal to the 9 expected columns.
    ''' </summary>
    Public Function FieldValid_TB_DataTeam() As Boolean

        Dim Feldname() As String = New String() {"TeamID", "Teamname", "Startnummer", "Rennwagen", "CustomCar", "Customcaruse", "Fahrerinfo", "Serveradmin", "Elist-ID"}
        Dim COUNT As Integer
        Dim Tablename As String = "DataTeam"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Four names, equal to the 4 columns expected for LBoard.
    ''' </summary>
    Public Function FieldValid_TB_LBoard() As Boolean

        Dim Feldname() As String = New String() {"ID", "Platz", "Zeit", "SteamID"}
        Dim COUNT As Integer
        Dim Tablename As String = "LBoard"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Fifteen names covering three best-sector and three last-sector fields, equal to the 15
    ''' expected columns.
    ''' </summary>
    Public Function FieldValid_TB_QErgebnis() As Boolean

        Dim Feldname() As String = New String() {"ID", "Setting", "DDatum", "SteamID",
            "Name", "Vorname",
            "Rundenzeit", "Gesamtzeit",
            "Runden", "BestSektor1", "BestSektor2",
            "BestSektor3", "LastSektor1",
            "LastSektor2", "LastSektor3"}
        Dim COUNT As Integer
        Dim Tablename As String = "QErgebnis"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Eight names, equal to the expected count of 8 for QGesamtMittel.
    ''' </summary>
    Public Function FieldValid_TB_QGesamtMittel() As Boolean

        Dim Feldname() As String = New String() {"ID", "SteamID", "Name", "Vorname", "Team", "Mittelzeit", "Mittelzeit2", "AnzQRennen"}
        Dim COUNT As Integer
        Dim Tablename As String = "QGesamtMittel"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    ''' <summary>
    ''' Eleven names, equal to the 11 columns expected for QMittelwert.
    ''' </summary>
    Public Function FieldValid_TB_QMittelwert() As Boolean

        Dim Feldname() As String = New String() {"ID", "Setting", "DDatum", "SteamID",
            "Name", "Vorname",
            "Mittelzeit", "Mittelzeit2",
            "QRennen", "RAnzahl", "Ungew"}
        Dim COUNT As Integer
        Dim Tablename As String = "QMittelwert"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function


    ' ############### Hotfix 4300 ##########################

    Public Function FieldValid_TB_ACCLBBestSplit() As Boolean

        ' First of the field checks for the tables added in the 4300 lists. Its five names equal
        ' the expected count of 5.
        Dim Feldname() As String = New String() {"ID", "LBoardID", "Sektor", "BestSplit", "TBestSplit"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBBestSplit"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBCar() As Boolean

        ' Nine names, equal to the 9 columns expected for ACCLBCar. CarId is passed with a
        ' lower-case d.
        Dim Feldname() As String = New String() {"ID", "LBoardID", "CarId", "RaceNumber", "CupCategory", "TeamName", "Nationality", "CarGuid", "TeamGuid"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBCar"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBCurDriver() As Boolean

        ' Six names, equal to the expected count of 6.
        Dim Feldname() As String = New String() {"ID", "LBoardID", "PlayerID", "FirstName", "LastName", "ShortName"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBCurDriver"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBDriver() As Boolean

        ' Seven names, ending with Serie, equal to the 7 expected columns.
        Dim Feldname() As String = New String() {"ID", "CarID", "PlayerID", "FirstName", "LastName", "ShortName", "Serie"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBDriver"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBDriverTotalTime() As Boolean

        ' Four names, equal to the expected count of 4 for ACCLBDriverTotalTime.
        Dim Feldname() As String = New String() {"ID", "LBoardID", "DriverTotalTime", "TDriverTotalTime"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBDriverTotalTime"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBLaps() As Boolean

        ' Seventeen names, equal to the 17 expected columns. The first absent name, in this order,
        ' decides the False result.
        Dim Feldname() As String = New String() {"ID", "CarID", "Lap", "Block", "BlockPos", "DriverIndex", "laptime", "Tlaptime", "isValidForBest", "SPSektor1", "SPSektor2", "SPSektor3", "TSPSektor1", "TSPSektor2", "TSPSektor3", "Lead", "Konsi"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBLaps"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBLastSplits() As Boolean

        ' Five names, equal to the expected count of 5 for ACCLBLastSplits.
        Dim Feldname() As String = New String() {"ID", "LBoardID", "Sektor", "LastSplit", "TLastSplit"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBLastSplits"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBLapSplit() As Boolean

        ' Six names, equal to the expected count of 6 for ACCLBLapSplit.
        Dim Feldname() As String = New String() {"ID", "LapID", "Runde", "Sektor", "Splits", "TSplits"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBLapSplit"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBoard() As Boolean

        ' Eighteen names, with BestSPlit spelled as written, equal to the 18 columns expected for
        ' ACCLBoard.
        Dim Feldname() As String = New String() {"ID", "serverName", "metaData", "trackName", "sessionType",
            "sessionIndex", "raceWeekendIndex", "BestLap", "BestSPlit1", "BestSPlit2", "BestSPlit3", "TBestLap", "TBestSPlit1",
            "TBestSPlit2", "TBestSPlit3", "IsWetSession", "Type", "AmzahlFahrzeuge"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBoard"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBoardLines() As Boolean

        ' Twenty-six names, the longest list in the module, equal to the 26 columns expected for
        ' ACCLBoardLines.
        Dim Feldname() As String = New String() {"ID", "ServerID", "Platz",
            "CarID", "RaceNumber", "CarModel",
            "CupCategory", "TeamName", "Nationality",
            "CarGuid", "TeamGuid", "CurDriverFirstName",
            "CurDriverLastName", "CurDriverKurz", "CurrentDriverIndex",
            "LastLap", "BestLap", "TotalTime",
            "TLastLap", "TBestLap", "TTotalTime",
            "LapCount", "LastSplitID", "MissingMPitstop",
            "Gap", "TGap"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBoardLines"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBPenalties() As Boolean

        ' Eight names, equal to the expected count of 8.
        Dim Feldname() As String = New String() {"ID", "CarID", "driverIndex", "reason", "penalty", "penaltyValue", "violationInLap", "clearedInLap"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBPenalties"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCLBPostPenalties() As Boolean

        ' Uses the same eight names as the ACCLBPenalties check, so a layout change to one penalty
        ' table likely has to be made to the other as well.
        Dim Feldname() As String = New String() {"ID", "CarID", "driverIndex", "reason", "penalty", "penaltyValue", "violationInLap", "clearedInLap"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCLBPostPenalties"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCSession() As Boolean

        ' Three names, equal to the 3 columns expected for ACCSession.
        Dim Feldname() As String = New String() {"ID", "SessionTyp", "TSession"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCSession"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function
    Public Function FieldValid_TB_ACCWeekend() As Boolean

        ' Three names, equal to the 3 columns expected for ACCWeekend. This is the last field
        ' check in the module.
        Dim Feldname() As String = New String() {"ID", "WeekendID", "TWeekend"}
        Dim COUNT As Integer
        Dim Tablename As String = "ACCWeekend"

        For COUNT = 0 To Feldname.GetUpperBound(0)

            If Not DBFieldExists(Tablename, Feldname(COUNT)) Then

                Return False
            End If

        Next COUNT

        Return True

    End Function


    ' #################################### DATENSATZ VALIDIERUNG #################################


    Public Function UpdateEntries_TB_Version(ByVal TabName As String) As Boolean

        ' Runs each SQL statement in myarray through DBDatenUpdate and returns False at the first
        ' one that does not report True. With the single statement here, the result is simply the
        ' outcome of that one call.
        Dim myarray(0) As String

        ' The statement has no WHERE clause, so every row of the named table receives the same
        ' fixed Autor, Version and Stand values. TabName goes into the SQL text exactly as given,
        ' so it must name a table that has these three columns.
        myarray(0) = "UPDATE " & TabName & " SET Autor = 'SelbeVio', Version = 4200, Stand = 20201204 "

        ' The For loop declares i implicitly. With one element the loop runs once; any statements
        ' added to myarray would run in order, each only if the one before it succeeded.
        For i = 0 To myarray.GetUpperBound(0)

            If Not DBDatenUpdate(myarray(i)) = True Then

                Return False
            End If

        Next

        Return True

    End Function

#End Region

End Module
End Namespace
