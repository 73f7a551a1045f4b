Namespace AccServerManagerVX
''' <summary>
''' Checks a database against fixed per-version expectations in three ways: whether each named table
''' exists, whether each table has the expected number of columns, and whether named fields are
''' present in one table. The existence and column-count methods each call DBConnect, loop over a
''' literal list of their own, append localised lines to RTF_Box1 on Form_Datenbank, and finish with
''' DBConnectClose. The existence methods also return True when nothing is absent, while the count
''' methods report only through the box. Later versions repeat an earlier list with tables appended,
''' and column-count checks exist for 4400 and 4410, which have no existence method here. The field
''' functions, one for each of the 40 tables in the largest list, ask DBFieldExists for each listed
''' name, stop at the first absent one and write nothing.
''' </summary>
Module Module_DBSyntax

#Region "DB Tabellen Syntax"

    ''' <summary>
    ''' Confirms that every table the Std schema needs exists. It writes one line per missing table
    ''' and a closing summary line to RTF_Box1 on Form_Datenbank. It returns True only when no
    ''' listed table is missing.
    ''' </summary>
    Public Function DBTablesValidStd() As Boolean
        ' Each table is listed once, so it is tested once and, when absent, reported once and
        ' counted once in MyError. Each version method carries its own copy of this list, so
        ' a name added here is not seen by the other versions.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert"}

        ' Visual Basic starts an Integer local at zero, and the reset before the loop sets it to
        ' zero again, so the summary count never carries over from an earlier call.
        Dim issuecount As Integer
        ' tablecount holds text, not a number. It first holds the table name, then the message
        ' line for the box.
        Dim tablecount As String
        ' MyError alone decides the return value. issuecount only feeds the summary line.
        Dim MyError As Integer = 0
        Dim x As Integer

        ' The connection is opened once for the whole loop and closed only after the summary line
        ' is written.
        DBConnect()
        ' Both counters are locals reset here, so each call of the check starts from zero and a
        ' second run in the same session does not add to the totals of the first.
        issuecount = 0
        MyError = 0
        ' GetUpperBound(0) is the last index, so the loop covers every entry: 0 to 23 for the 24
        ' names here.
        For x = 0 To TableList.GetUpperBound(0)
            ' DBTableExist receives tablecount, so the lookup uses the raw name; only on a miss is
            ' the variable overwritten with the message text, and the next pass sets it back to
            ' the next name.
            tablecount = TableList(x)
            ' A missing table does not stop the loop, so one run lists every missing table, not
            ' just the first.
            If Not DBTableExist(tablecount) Then
                ' The message is built from two localised resource strings around the table name,
                ' so its wording follows the UI language.
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                ' Each absent table adds one line: the localised prefix, the name and the
                ' localised suffix, ending with Environment.NewLine so the next message starts on
                ' a fresh line. If Cup_3 and LBoard are both absent, two lines appear, Cup_3
                ' first, because that is the list order.
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' With Cup_3 and LBoard absent, MyError ends at 2, which leads to the False
                ' return; with nothing absent it stays at 0.
                MyError += 1
            End If
        Next
        x = 0
        ' issuecount ends as the number of list entries checked, not the number of problems: 23 +
        ' 1 = 24 here. The summary is written whether or not tables are missing.
        issuecount += TableList.GetUpperBound(0) + 1
        ' The & operator turns issuecount into text, so for the 24 Std names the line is the
        ' localised finish text, a space and 24.
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        ' AppendText adds at the end of the box, so this summary follows any message lines from
        ' this run and keeps whatever earlier checks wrote above it.
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        ' The close comes after both the loop and the summary. An exception raised by DBTableExist
        ' or AppendText leaves the method at once, and then this line does not run, as no Try
        ' block surrounds the work.
        DBConnectClose()
        ' Zero missing tables gives True; any other count gives False.
        If MyError = 0 Then
            ' Returning from inside the If ends the method here; the box output is complete before
            ' this decision is made.
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same check for version 4100. The list adds Version, giving 25 entries and a summary count of
    ''' 25.
    ''' </summary>
    Public Function DBTablesValid4100() As Boolean
        ' The Std names in the same order with Version appended, so Version is tested and, if
        ' absent, reported after every older table.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        ' One connection serves all 25 lookups; it stays open until after the summary line.
        DBConnect()
        issuecount = 0
        MyError = 0
        ' GetUpperBound(0) is 24 for this 25-entry array, so x runs 0 to 24 and ends on Version.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                ' The name comes from TableList(x), not from tablecount; the two hold the same
                ' text at this point, because tablecount is overwritten only on this line.
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' If only Version is absent, MyError ends at 1 and the method returns False even
                ' though the other 24 tables exist.
                MyError += 1
            End If
        Next
        x = 0
        ' 24 + 1 = 25 entries.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        ' Written on every call after any message lines, so a run with no absent table shows this
        ' line alone.
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' MyError only ever grows from zero, so it is either 0, giving True, or positive, giving
        ' False.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 4200 uses exactly the 4100 list of 25 entries; only the method name differs.
    ''' </summary>
    Public Function DBTablesValid4200() As Boolean
        ' Same 25 names in the same order as 4100; a name added to this literal changes only the
        ' 4200 check.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        ' Opened before the first lookup and closed after the summary, as in the other existence
        ' checks.
        DBConnect()
        issuecount = 0
        MyError = 0
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            ' Names are looked up once each and in list order, so messages appear in the order of
            ' this literal, the Std names first and Version last.
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' Each miss adds one, so three absent tables give MyError = 3 and three message
                ' lines above the summary.
                MyError += 1
            End If
        Next
        x = 0
        ' GetUpperBound(0) is 24 here, so issuecount becomes 0 + 24 + 1 = 25 whether or not any
        ' table is absent.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' True only when all 25 lookups reported an existing table.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 4300 adds fourteen tables to the 4100 list: the ACCLB and ACCLBoard tables,
    ''' ACCSession and ACCWeekend. That gives 39 entries and a summary count of 39.
    ''' </summary>
    Public Function DBTablesValid4300() As Boolean
        ' The fourteen added names follow Version, from ACCLBBestSplit to ACCWeekend, so an absent
        ' table from this block is reported after any absent older table.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        ' One connection serves all 39 lookups and is closed only after the summary.
        DBConnect()
        issuecount = 0
        MyError = 0
        ' GetUpperBound(0) is 38 for this array, so the loop makes 39 passes, the last one on
        ' ACCWeekend.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' If ACCSession and ACCWeekend are both absent, MyError ends at 2 and two lines
                ' appear, ACCSession first, since the list places it before ACCWeekend.
                MyError += 1
            End If
        Next
        x = 0
        ' 38 + 1 = 39, so the summary ends in 39.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' A database that passes the 4200 check can still return False here if any one of the
        ' fourteen added tables is absent.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 5000 uses exactly the 4300 list of 39 entries.
    ''' </summary>
    Public Function DBTablesValid5000() As Boolean
        ' Same 39 names in the same order as 4300; no existence method for 4400 or 4410 stands
        ' between these two in this module.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        DBConnect()
        issuecount = 0
        MyError = 0
        ' x runs 0 to 38, one pass per name.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' Counting works as in 4300: one per absent name, wherever it sits in the list.
                MyError += 1
            End If
        Next
        x = 0
        issuecount += TableList.GetUpperBound(0) + 1
        ' The summary reads the finish text and 39, the same as the 4300 summary, so both checks
        ' give identical box text for the same database.
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' Same outcome as the 4300 check for any database, since list and logic are the same.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 5100 adds AutoRunServer to the 4300 list, giving 40 entries and a summary count of
    ''' 40.
    ''' </summary>
    Public Function DBTablesValid5100() As Boolean
        ' AutoRunServer is the 40th and last entry, the one name checked here that the 4300 and
        ' 5000 checks do not test.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend",
            "AutoRunServer"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        ' One connection for all 40 lookups.
        DBConnect()
        issuecount = 0
        MyError = 0
        ' GetUpperBound(0) is 39, so 40 passes, ending on AutoRunServer.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                ' A database that passes the 5000 check but lacks AutoRunServer reaches this line
                ' once, on the last pass, and MyError ends at 1.
                MyError += 1
            End If
        Next
        x = 0
        ' 39 + 1 = 40, the number shown in the summary.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' True only when all 40 names, AutoRunServer included, are found.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 5300 uses exactly the 5100 list of 40 entries.
    ''' </summary>
    Public Function DBTablesValid5300() As Boolean
        ' Same 40 names in the same order as 5100; a name changed here affects only the 5300
        ' check.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend",
            "AutoRunServer"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        DBConnect()
        issuecount = 0
        MyError = 0
        ' x runs 0 to 39, one pass per name.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                ' Built from the same two resource strings as in every other existence check, so
                ' these lines read the same across versions and only the table name changes.
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                MyError += 1
            End If
        Next
        x = 0
        ' Gives 40, as in 5100.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        ' Environment.NewLine ends the summary as well, so output from a check run afterwards
        ' starts on its own line.
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' Gives the same result as the 5100 check for the same database, since list and logic
        ' match.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 5400 uses exactly the 5100 list of 40 entries.
    ''' </summary>
    Public Function DBTablesValid5400() As Boolean
        ' Same 40 names in the same order as 5100.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend",
            "AutoRunServer"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        ' Opened once before the loop; every one of the 40 lookups uses it.
        DBConnect()
        issuecount = 0
        MyError = 0
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            ' A miss does not end the loop: even after the first absent table the remaining names
            ' up to AutoRunServer are still tested.
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                MyError += 1
            End If
        Next
        x = 0
        ' 39 + 1 = 40 for this list.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        ' Closed after the summary line, once the box output of this run is complete.
        DBConnectClose()
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Version 5500 uses exactly the 5100 list of 40 entries.
    ''' </summary>
    Public Function DBTablesValid5500() As Boolean
        ' Same 40 names in the same order as 5100.
        Dim TableList = New String() {"ACCBopLaws", "ACCBopListen", "ACCEntrylist", "ACCEntryTeam", "ACCFahrer", "ACCTeam", "ACCTeamFahrer",
            "ACCTracks", "Cup_1", "Cup_2", "Cup_3", "Cup_4", "Cup_5", "Cup_6", "DataCars", "DataCat",
            "DataCups", "DataFahrer", "DataNation", "DataTeam", "LBoard", "QErgebnis", "QGesamtMittel",
            "QMittelwert", "Version", "ACCLBBestSplit", "ACCLBCar", "ACCLBCurDriver", "ACCLBDriver",
            "ACCLBDriverTotalTime", "ACCLBLaps", "ACCLBLapSplit", "ACCLBLastSplits", "ACCLBoard",
            "ACCLBoardLines", "ACCLBPenalties", "ACCLBPostPenalties", "ACCSession", "ACCWeekend",
            "AutoRunServer"}

        Dim issuecount As Integer
        Dim tablecount As String
        Dim MyError As Integer = 0
        Dim x As Integer

        DBConnect()
        issuecount = 0
        MyError = 0
        ' GetUpperBound(0) is 39, so 40 passes.
        For x = 0 To TableList.GetUpperBound(0)
            tablecount = TableList(x)
            If Not DBTableExist(tablecount) Then
                tablecount = My.Resources.Resources_Lang.DBTabelle & " " & TableList(x) & " " & My.Resources.Resources_Lang.errornoexist
                ' Each pass that reaches here adds one line to the box and one to MyError, so the
                ' two always agree in count.
                Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
                MyError += 1
            End If
        Next
        x = 0
        ' 40, equal to the 5100, 5300 and 5400 summaries.
        issuecount += TableList.GetUpperBound(0) + 1
        tablecount = My.Resources.Resources_Lang.DBTableTestFinish & " " & issuecount
        Form_Datenbank.RTF_Box1.AppendText(tablecount + Environment.NewLine)
        DBConnectClose()
        ' True only when none of the 40 lookups found a table absent.
        If MyError = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "DB Tabellen Colum-Count"

    ''' <summary>
    ''' Compares the column count of each table in the Std schema with an expected value and logs
    ''' each mismatch to RTF_Box1. It returns nothing, so the outcome shows only in the box.
    ''' </summary>
    Public Sub TableColumCountValidStd()

        ' Each row holds a table name and its expected column count as text, giving 24 rows here.
        ' ACCTracks appears in these count lists and in every table-existence list above.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        ' Counts mismatched tables only. A count of zero is the only case that prints the success
        ' line.
        Dim issuecount As Integer = 0

        ' Opened once for all rows and closed after the loop.
        DBConnect()

        ' The array is 24 rows by 2 columns; GetUpperBound(0) reads the row dimension, 23 here, so
        ' each row is visited once. GetUpperBound(1) would give 1.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            ' Column 0 of each row is the table name; column 1, read next, is its expected count.
            Dim Tablename As String = Tablesyntax(x, 0)
            ' CInt converts the expected count per row. A second entry that is not a whole number
            ' raises InvalidCastException at that row.
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            ' The actual column count read from the database, compared exactly with the expected
            ' value.
            Dim Tablecount As Integer = DBTableColums(Tablename)
            ' Declared inside the loop and assigned before each use, so a row never shows text
            ' left from an earlier row.
            Dim CountOut As String
            ' Any difference, more columns or fewer, counts as a mismatch and does not stop the
            ' loop.
            If Not Tableval = Tablecount Then
                ' Each mismatch writes two lines, this localised failure text and then the detail
                ' line below, so three mismatching tables add six lines.
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' The detail line shows the table name and the actual count only, not the expected
                ' one. For example, ACCTeam with 4 columns logs the table name, a tab, then 4,
                ' against the expected 3.
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' Rises once per mismatching row, whatever the size of the difference: ACCTeam at
                ' 4 and DataCars at 1 give 2.
                issuecount += 1

            End If
        Next
        ' With one or more mismatches no summary line follows, so the last detail line ends the
        ' output.
        If issuecount = 0 Then
            ' The suffix names which schema list passed, here Std.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " Std"
            ' Appears only when all 24 rows matched; in that case it is the only line this check
            ' writes.
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Reached after the success line or after the last detail line. An exception from CInt,
        ' DBTableColums or AppendText leaves the method before this line.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Column counts for 4100 are the Std rows plus Version with 3 columns, 25 rows in all.
    ''' </summary>
    Public Sub TableColumCountValid4100()

        ' The 24 Std rows in the same order, then Version as row 25 with 3 expected columns.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        ' A local, so every call starts counting mismatches from zero.
        Dim issuecount As Integer = 0

        ' One connection for all 25 column lookups.
        DBConnect()

        ' GetUpperBound(0) is 24 for these 25 rows.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            ' Every second entry here is a plain digit string from 2 to 15, so CInt succeeds on
            ' each row.
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            ' DBTableColums is called for every row, absent tables included; whatever it returns
            ' for such a table decides whether that row shows as a mismatch.
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' Exact equality: a DataTeam table with 8 or 10 columns fails against the expected 9;
            ' only 9 passes.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' A Version table with 2 columns would log the table name, a tab and 2; the
                ' expected 3 appears nowhere in the output.
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                issuecount += 1

            End If
        Next
        ' One bad row out of 25 is enough to leave out the success line.
        If issuecount = 0 Then
            ' The suffix 4100 tells the success line apart from the other versions, since the
            ' texts are otherwise identical.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 4100"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed whether or not mismatches were found, as long as no exception left the loop.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 4200 uses the same 25 rows as 4100; only the suffix of the success line differs.
    ''' </summary>
    Public Sub TableColumCountValid4200()

        ' Same 25 rows and values as 4100; an expected count changed here changes only the 4200
        ' check.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        ' Local, so it starts at zero on each call.
        Dim issuecount As Integer = 0

        DBConnect()

        ' 25 passes, x from 0 to 24.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' Mismatches do not end the loop, so every one of the 25 rows is compared on each
            ' call.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' Counts mismatching rows, not output lines; each such row has just written two
                ' lines.
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' With rows the same as 4100, this number is the only difference between a 4200 run
            ' and a 4100 run on the same database.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 4200"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after the last row and the optional success line.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 4300 adds fourteen rows to the 4100 rows: the ACCLB and ACCLBoard tables, ACCSession
    ''' and ACCWeekend. That gives 39 rows.
    ''' </summary>
    Public Sub TableColumCountValid4300()
        ' The 25 rows of 4100 followed by fourteen more; the added rows expect 3 to 26 columns,
        ' with 26 for ACCLBoardLines the largest value in the array.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        Dim issuecount As Integer = 0

        ' One connection for all 39 column lookups.
        DBConnect()

        ' GetUpperBound(0) is 38, so 39 rows are compared.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            ' Two-digit values such as 17, 18 and 26 convert the same way as single digits.
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' For an ACCLBoardLines table with 25 columns the line shows the name, a tab and
                ' 25; the reader has to know that 26 was expected.
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' With ACCLBLaps at 16 and ACCLBoard at 19, two rows mismatch and the count ends
                ' at 2.
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 4300 marks which row set passed.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 4300"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed only after all 39 rows have been compared.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 4400 uses exactly the 4300 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid4400()
        ' Row for row the same as 4300; a value changed here does not change 4300, 4410 or 5000.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        ' Starts at zero for each call.
        Dim issuecount As Integer = 0

        DBConnect()

        ' 39 rows, upper bound 38.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' Any row whose actual count differs from the expected value, in either direction,
            ' takes this branch.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 4400; the rows give no other difference from the 4300 output.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 4400"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after the output of this run is complete.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 4410 uses exactly the 4300 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid4410()
        ' Same 39 rows and values as 4300 and 4400.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        Dim issuecount As Integer = 0

        DBConnect()

        ' 39 passes, x from 0 to 38.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' Rows that match write nothing, so a passing database shows only the success line
            ' below.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 4410; the number in the text, not the comparison, tells this run apart from a
            ' 4400 run.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 4410"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after the last row is compared.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 5000 uses exactly the 4300 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid5000()
        ' Same 39 rows and values as 4300.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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

        Dim issuecount As Integer = 0

        DBConnect()

        ' GetUpperBound(0) is 38 here.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' Each mismatching row adds exactly one, so the count matches the number of
                ' failure headers written above.
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 5000, written only when all 39 rows matched.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 5000"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed whether the run passed or not, unless an exception ended it early.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 5100 adds AutoRunServer with 10 columns to the 4300 rows, giving 40 rows.
    ''' </summary>
    Public Sub TableColumCountValid5100()
        ' 40 rows: the 39 of 4300 plus AutoRunServer, expected at 10 columns, as the last row.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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
            {"ACCWeekend", "3"},
            {"AutoRunServer", "10"}}

        Dim issuecount As Integer = 0

        DBConnect()

        ' GetUpperBound(0) is 39, so 40 rows.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' A database that passes the 5000 count check but whose AutoRunServer has other than
            ' 10 columns fails only on this last row, giving one failure line and one detail line.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 5100, written only when all 40 rows matched.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 5100"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after all 40 comparisons.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 5300 uses exactly the 5100 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid5300()
        ' Same 40 rows and values as 5100.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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
            {"ACCWeekend", "3"},
            {"AutoRunServer", "10"}}

        Dim issuecount As Integer = 0

        DBConnect()

        ' 40 passes, x from 0 to 39.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            ' Exact comparison of the converted expected value with the count read for the table.
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 5300; with the same rows as 5100 this number is the only difference in
            ' passing output.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 5300"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after the last row.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 5400 uses exactly the 5100 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid5400()
        ' Same 40 rows and values as 5100.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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
            {"ACCWeekend", "3"},
            {"AutoRunServer", "10"}}

        Dim issuecount As Integer = 0

        DBConnect()

        ' GetUpperBound(0) is 39 for these 40 rows.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' Two mismatching rows give 2 here and four lines in the box.
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 5400, written only when no row mismatched.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 5400"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed once the comparison of all rows is done.
        DBConnectClose()
    End Sub

    ''' <summary>
    ''' Version 5500 uses exactly the 5100 rows; only the suffix differs.
    ''' </summary>
    Public Sub TableColumCountValid5500()
        ' Same 40 rows and values as 5100.
        Dim Tablesyntax(,) As String = New String(,) {
            {"ACCBopLaws", "6"},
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
            {"ACCWeekend", "3"},
            {"AutoRunServer", "10"}}

        Dim issuecount As Integer = 0

        DBConnect()

        ' 40 passes, ending on AutoRunServer.
        For x As Integer = 0 To Tablesyntax.GetUpperBound(0)
            Dim Tablename As String = Tablesyntax(x, 0)
            Dim Tableval As Integer = CInt(Tablesyntax(x, 1))
            Dim Tablecount As Integer = DBTableColums(Tablename)
            Dim CountOut As String
            If Not Tableval = Tablecount Then
                CountOut = My.Resources.Resources_Lang.dbcolumcountfail
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                CountOut = My.Resources.Resources_Lang.DBTabelle & " " & Tablename & ": " & vbTab & Tablecount
                Form_Datenbank.RTF_Box1.AppendText(CountOut + Environment.NewLine)
                ' Counts rows, so a table that differs by several columns still adds only one.
                issuecount += 1

            End If
        Next
        If issuecount = 0 Then
            ' Suffix 5500, written only when all 40 rows matched.
            Dim outcount As String = My.Resources.Resources_Lang.DBcolumCountOK & " 5500"
            Form_Datenbank.RTF_Box1.AppendText(outcount + Environment.NewLine)
        End If
        ' Closed after the last comparison and any success line.
        DBConnectClose()
    End Sub

#End Region

#Region "DB Tabllen-Felder Valid"

    ''' <summary>
    ''' Returns False at the first name the Version table lacks and True when all are present.
    ''' Nothing is written to the box, so the caller learns only that some field is missing, not
    ''' which. None of the field checks calls DBConnect or DBConnectClose itself.
    ''' </summary>
    Public Function FieldValid_TB_Version() As Boolean
        ' These three names match the 3 columns the count check expects for Version, so when both
        ' checks pass the table holds no other column.
        Dim FieldList = New String() {"Autor", "Version", "Stand"}
        ' The table name is fixed and passed with every field name; only FieldList and this name
        ' differ between the field functions.
        Dim tablename = "Version"

        ' Names are tested in list order; if Autor is absent, Version and Stand are never tested.
        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                ' Leaving at the first absent name means one call finds at most one missing field,
                ' and a second absent field stays unseen until the first is present.
                Return False
            End If
        Next
        ' Reached only after all three DBFieldExists calls returned True.
        Return True
    End Function

    Public Function FieldValid_TB_ACCBopLaws() As Boolean
        ' Five names against the 6 columns the count check expects for ACCBopLaws, so one column
        ' of any name passes unchecked here.
        Dim FieldList = New String() {"ID_BopListe", "BopTrack", "BopCarID", "BopBalast", "BopRestrictor"}
        Dim tablename = "ACCBopLaws"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' With BopTrack absent, the loop stops at the second name and returns False without
            ' testing BopCarID, BopBalast or BopRestrictor.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCBopListen() As Boolean
        ' Three names, matching the 3 expected columns.
        Dim FieldList = New String() {"ID", "BopName", "BopBeschreibung"}
        Dim tablename = "ACCBopListen"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most three calls; ID is the first tested, so its absence ends the check at once.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCEntrylist() As Boolean
        ' Five names, matching the 5 expected columns.
        Dim FieldList = New String() {"ID", "EName", "EBeschreibung", "ForceEL", "ID_BoP"}
        Dim tablename = "ACCEntrylist"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most five calls, in the order ID, EName, EBeschreibung, ForceEL, ID_BoP.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCEntryTeam() As Boolean
        ' Twelve names, matching the 12 expected columns. Each name is passed exactly as written.
        Dim FieldList = New String() {"ID", "ID_EntryList", "Teamname", "Startnummer", "GridPos", "ForcedCarmodel",
                                      "CastomCar", "BoP_Balast", "BoP_Restrictor", "OverrideCar", "OverrideDriver",
                                      "OverrideAdmin"}
        Dim tablename = "ACCEntryTeam"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' Up to twelve calls; an absent OverrideAdmin, the last name, is found only after
            ' eleven successful lookups.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCFahrer() As Boolean
        ' Five names, matching the 5 expected columns.
        Dim FieldList = New String() {"SteamID", "Kurz", "Vorname", "Nachname", "Nation"}
        Dim tablename = "ACCFahrer"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' With Kurz absent, only SteamID has been tested when False is returned.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCTeam() As Boolean
        ' Three names, as many as the 3 columns the count lists expect for ACCTeam.
        Dim FieldList = New String() {"ID", "Teamname", "NationID"}
        Dim tablename = "ACCTeam"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCTeamFahrer() As Boolean
        ' Six names, matching the 6 expected columns.
        Dim FieldList = New String() {"ID", "ID_Team", "TPos", "ID_Steam", "ID_Kategorie", "ID_Cup"}
        Dim tablename = "ACCTeamFahrer"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most six calls, one per listed name.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' ACCTracks is checked by name here, by count in the column lists and by the
    ''' table-existence lists.
    ''' </summary>
    Public Function FieldValid_TB_ACCTracks() As Boolean
        ' Five names, matching the 5 columns the count lists expect.
        Dim FieldList = New String() {"ID", "Pack", "Saisson", "Track", "Trackname"}
        Dim tablename = "ACCTracks"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_1() As Boolean
        ' Cup_1 to Cup_6 each carry their own copy of these 7 names, matching their 7 expected
        ' columns. A name changed in one copy is not changed in the others.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_1"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' With SGMittel2 absent, six lookups succeed before the seventh returns False.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_2() As Boolean
        ' Same seven names as Cup_1; only tablename differs.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_2"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_3() As Boolean
        ' The result for Cup_3 depends only on Cup_3, not on how Cup_1 or Cup_2 fared.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_3"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_4() As Boolean
        ' Seven names for Cup_4, tested in the same order as for the other Cup tables.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_4"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_5() As Boolean
        ' Seven names for Cup_5; the first absent one ends the check.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_5"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_Cup_6() As Boolean
        ' Seven names for Cup_6, the last of the six Cup copies.
        Dim FieldList = New String() {"ID", "Cup", "SteamID", "SName", "SVorname", "SGMittel1", "SGMittel2"}
        Dim tablename = "Cup_6"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataCars() As Boolean
        ' Two names, matching the 2 expected columns.
        Dim FieldList = New String() {"ID", "Fahrzeug"}
        Dim tablename = "DataCars"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataCat() As Boolean
        ' Two names, matching the 2 expected columns.
        Dim FieldList = New String() {"ID", "Kategorie"}
        Dim tablename = "DataCat"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataCups() As Boolean
        ' Three names, matching the 3 expected columns; CUp and CupID are passed with this exact
        ' spelling.
        Dim FieldList = New String() {"ID", "CUp", "CupID"}
        Dim tablename = "DataCups"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataFahrer() As Boolean
        ' Seven names, matching the 7 expected columns.
        Dim FieldList = New String() {"SteamID", "Kurz", "Vorname", "Nachname", "Kathegorie", "TeamID", "TPos"}
        Dim tablename = "DataFahrer"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most seven calls, ending early at the first absent name.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataNation() As Boolean
        ' Two names, matching the 2 expected columns.
        Dim FieldList = New String() {"ID", "Nation"}
        Dim tablename = "DataNation"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_DataTeam() As Boolean
        ' Nine names, matching the 9 expected columns.
        Dim FieldList = New String() {"TeamID", "Teamname", "Startnummer", "Rennwagen", "CustomCar", "Customcaruse",
                                      "Fahrerinfo", "Serveradmin", "Elist-ID"}
        Dim tablename = "DataTeam"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' Elist-ID is passed with its hyphen as written; whether it is found depends on
            ' DBFieldExists alone.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_LBoard() As Boolean
        ' Four names, matching the 4 expected columns.
        Dim FieldList = New String() {"ID", "Platz", "Zeit", "SteamID"}
        Dim tablename = "LBoard"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_QErgebnis() As Boolean
        ' Fifteen names, matching the 15 expected columns.
        Dim FieldList = New String() {"ID", "Setting", "DDatum", "SteamID", "Name", "Vorname", "Rundenzeit",
                                      "Gesamtzeit", "Runden", "BestSektor1", "BestSektor2", "BestSektor3",
                                      "LastSektor1", "LastSektor2", "LastSektor3"}
        Dim tablename = "QErgebnis"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' Up to fifteen calls; an absent LastSektor3 is found only after fourteen successful
            ' lookups.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_QGesamtMittel() As Boolean
        ' Eight names, matching the 8 expected columns.
        Dim FieldList = New String() {"ID", "SteamID", "Name", "Vorname", "Team", "Mittelzeit", "Mittelzeit2",
                                      "AnzQRennen"}
        Dim tablename = "QGesamtMittel"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most eight calls, in list order from ID to AnzQRennen.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_QMittelwert() As Boolean
        ' Eleven names, matching the 11 expected columns.
        Dim FieldList = New String() {"ID", "Setting", "DDatum", "SteamID", "Name", "Vorname", "Mittelzeit",
                                      "Mittelzeit2", "QRennen", "RAnzahl", "Ungew"}
        Dim tablename = "QMittelwert"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most eleven calls; the first absent name ends the loop.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBBestSplit() As Boolean
        ' Five names, matching the 5 expected columns.
        Dim FieldList = New String() {"ID", "LBoardID", "Sektor", "BestSplit", "TBestSplit"}
        Dim tablename = "ACCLBBestSplit"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBCar() As Boolean
        ' Nine names, matching the 9 expected columns.
        Dim FieldList = New String() {"ID", "LBoardID", "CarId", "RaceNumber", "CupCategory", "TeamName",
                                      "Nationality", "CarGuid", "TeamGuid"}
        Dim tablename = "ACCLBCar"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most nine calls, in list order from ID to TeamGuid.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBCurDriver() As Boolean
        ' Six names, matching the 6 expected columns.
        Dim FieldList = New String() {"ID", "LBoardID", "PlayerID", "FirstName", "LastName", "ShortName"}
        Dim tablename = "ACCLBCurDriver"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBDriver() As Boolean
        ' Seven names, matching the 7 expected columns; CarID is the second name tested.
        Dim FieldList = New String() {"ID", "CarID", "PlayerID", "FirstName", "LastName", "ShortName", "Serie"}
        Dim tablename = "ACCLBDriver"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBDriverTotalTime() As Boolean
        ' Four names, matching the 4 expected columns.
        Dim FieldList = New String() {"ID", "LBoardID", "DriverTotalTime", "TDriverTotalTime"}
        Dim tablename = "ACCLBDriverTotalTime"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBLaps() As Boolean
        ' Seventeen names, matching the 17 expected columns.
        Dim FieldList = New String() {"ID", "CarID", "Lap", "Block", "BlockPos", "DriverIndex", "laptime", "Tlaptime",
                                      "isValidForBest", "SPSektor1", "SPSektor2", "SPSektor3", "TSPSektor1",
                                      "TSPSektor2", "TSPSektor3", "Lead", "Konsi"}
        Dim tablename = "ACCLBLaps"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' Up to seventeen calls; an absent Konsi, the last name, is found only after sixteen
            ' successful lookups.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBLastSplits() As Boolean
        ' Five names, matching the 5 expected columns.
        Dim FieldList = New String() {"ID", "LBoardID", "Sektor", "LastSplit", "TLastSplit"}
        Dim tablename = "ACCLBLastSplits"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBLapSplit() As Boolean
        ' Six names, matching the 6 expected columns.
        Dim FieldList = New String() {"ID", "LapID", "Runde", "Sektor", "Splits", "TSplits"}
        Dim tablename = "ACCLBLapSplit"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function


    Public Function FieldValid_TB_ACCLBoard() As Boolean
        ' Eighteen names, matching the 18 expected columns.
        Dim FieldList = New String() {"ID", "serverName", "metaData", "trackName", "sessionType", "sessionIndex",
                                      "raceWeekendIndex", "BestLap", "BestSPlit1", "BestSPlit2", "BestSPlit3",
                                      "TBestLap", "TBestSPlit1", "TBestSPlit2", "TBestSPlit3", "IsWetSession",
                                      "Type", "AmzahlFahrzeuge"}
        Dim tablename = "ACCLBoard"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most eighteen calls, in list order from ID to AmzahlFahrzeuge.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBoardLines() As Boolean
        ' Twenty-six names, matching the 26 expected columns.
        Dim FieldList = New String() {"ID", "ServerID", "Platz", "CarID", "RaceNumber", "CarModel", "CupCategory",
                                      "TeamName", "Nationality", "CarGuid", "TeamGuid", "CurDriverFirstName",
                                      "CurDriverLastName", "CurDriverKurz", "CurrentDriverIndex", "LastLap",
                                      "BestLap", "TotalTime", "TLastLap", "TBestLap", "TTotalTime", "LapCount",
                                      "LastSplitID", "MissingMPitstop", "Gap", "TGap"}
        Dim tablename = "ACCLBoardLines"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' Up to twenty-six calls, the longest field list here; an absent TGap is found only
            ' after twenty-five successful lookups.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBPenalties() As Boolean
        ' ACCLBPenalties and ACCLBPostPenalties use the same 8 names, matching 8 expected columns
        ' each, in separate copies.
        Dim FieldList = New String() {"ID", "CarID", "driverIndex", "reason", "penalty", "penaltyValue",
                                      "violationInLap", "clearedInLap"}
        Dim tablename = "ACCLBPenalties"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            ' At most eight calls, from ID to clearedInLap.
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCLBPostPenalties() As Boolean
        ' The same eight names as ACCLBPenalties; tablename alone directs these lookups to
        ' ACCLBPostPenalties.
        Dim FieldList = New String() {"ID", "CarID", "driverIndex", "reason", "penalty", "penaltyValue",
                                      "violationInLap", "clearedInLap"}
        Dim tablename = "ACCLBPostPenalties"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function
    Public Function FieldValid_TB_ACCSession() As Boolean
        ' Three names, matching the 3 expected columns.
        Dim FieldList = New String() {"ID", "SessionTyp", "TSession"}
        Dim tablename = "ACCSession"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Function FieldValid_TB_ACCWeekend() As Boolean
        ' Three names, matching the 3 expected columns.
        Dim FieldList = New String() {"ID", "WeekendID", "TWeekend"}
        Dim tablename = "ACCWeekend"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' This method is prefixed Tab_, not TB_ like the others, so a search by the TB_ prefix does
    ''' not find it.
    ''' </summary>
    Public Function FieldValid_Tab_AutoRunServer() As Boolean
        ' Twelve names, tested in order from ID to Queue; the first absent one ends the loop.
        Dim FieldList = New String() {"ID", "Status", "PID", "Servername", "Lobbyname", "Start", "Stopp", "Entrylist",
                                      "BoPlist", "TCP", "UDP", "Queue"}
        Dim tablename = "AutoRunServer"

        For x As Integer = 0 To FieldList.GetUpperBound(0)
            If Not DBFieldExists(tablename, FieldList(x)) Then
                Return False
            End If
        Next
        ' True only after all twelve lookups succeed.
        Return True
    End Function
#End Region


End Module
End Namespace
