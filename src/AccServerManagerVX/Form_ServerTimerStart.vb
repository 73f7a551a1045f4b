' Lets the user schedule start and stop times for a server setting picked from ListBox1. Each
' schedule is kept in two places: a row of Tab_AutoRunServer, saved through AutoRunServerTA, and
' Start/Stopp keys in that setting's Server.ini. Picking a setting reads its INI into the ten
' date/time combo boxes and into stLobyName, stTCP and stUDP. cmd_AutoStart_Click later hands
' those to ServerTimeAdd and then ServerTimeSave, in that order. Key and selection handlers clamp
' the boxes to a valid calendar date and time. A form timer shows the clock, labels the state of
' the typed window and, when the shared GlobChangeServerStatus flag is set, reloads the table and
' colours the grid.
Imports System.Globalization
Imports System.Threading
Namespace AccServerManagerVX
Public Class Form_ServerTimerStart

    ''' <summary>
    ''' Name of the setting last picked in ListBox1; it stays empty until a pick, and while empty
    ''' cmd_AutoStart_Click saves nothing.
    ''' </summary>
    Dim stServerName As String
    ''' <summary>
    ''' Lobby name, TCP text and UDP text, all read from the picked setting's Server.ini by
    ''' ServerTimeRead; TCP and UDP hold "NA" when the INI lacks them.
    ''' </summary>
    Dim stLobyName As String
    Dim stTCP As String
    Dim stUDP As String
    Dim sPid As Integer
    ''' <summary>
    ''' Copy of the Chb_Queue check state, taken on each save and written to the row's Queue column.
    ''' </summary>
    Dim sQueue As Boolean
    ''' <summary>
    ''' Set by ServerTimeAdd when no table entry was written, so Server.ini is left as it is.
    ''' </summary>
    Dim sTimeNotAdded As Boolean

    ''' <summary>
    ''' The UI culture must be set before InitializeComponent so that the designer's localized
    ''' resources load in the chosen language.
    ''' </summary>
    Public Sub New()
        Dim currentCulture As CultureInfo
        Select Case GlobLanguage
            Case "DE"
                currentCulture = New CultureInfo("de-DE")
            Case "EN"
                currentCulture = New CultureInfo("en")
        End Select
        Thread.CurrentThread.CurrentUICulture = currentCulture
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads the stored rows first and raises GlobChangeServerStatus so the first timer tick
    ''' colours the grid, then fills the setting list and the date/time combo boxes.
    ''' </summary>
    Private Sub Form_ServerTimerStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AutoRunServerTA.Fill(DSet_ServerTimer.Tab_AutoRunServer)
        GlobChangeServerStatus = True
        DirSettingsList(ListBox1)
        Call initJahre()
        Call initMonate()
        Call initTage()
        Call initStunden()
        Call initMinuten()
    End Sub

    ''' <summary>
    ''' Typing or picking in any start box re-runs the clamp for all five start boxes; the stop-box
    ''' handlers below do the same through CheckStoppDatum.
    ''' </summary>
    Private Sub Num_ServStartJahr_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStartJahr.KeyUp
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartMonat_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStartMonat.KeyUp
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartTag_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStartTag.KeyUp
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartStunde_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStartStunde.KeyUp
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartMinute_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStartMinute.KeyUp
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartJahr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStartJahr.SelectedIndexChanged
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartMonat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStartMonat.SelectedIndexChanged
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartTag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStartTag.SelectedIndexChanged
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartStunde_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStartStunde.SelectedIndexChanged
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStartMinute_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStartMinute.SelectedIndexChanged
        Call CheckStartDatum()
    End Sub

    Private Sub Num_ServStoppJahr_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStoppJahr.KeyUp
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppMonat_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStoppMonat.KeyUp
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppTag_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStoppTag.KeyUp
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppStunde_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStoppStunde.KeyUp
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppMinute_KeyUp(sender As Object, e As KeyEventArgs) Handles Num_ServStoppMinute.KeyUp
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppJahr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStoppJahr.SelectedIndexChanged
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppMonat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStoppMonat.SelectedIndexChanged
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppTag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStoppTag.SelectedIndexChanged
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppStunde_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStoppStunde.SelectedIndexChanged
        Call CheckStoppDatum()
    End Sub

    Private Sub Num_ServStoppMinute_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Num_ServStoppMinute.SelectedIndexChanged
        Call CheckStoppDatum()
    End Sub

    ''' <summary>
    ''' Times one parse of server.log in the user's Documents folder and prints the run time to the
    ''' console.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sw As Stopwatch = New Stopwatch
        sw.Start()
        Dim newParser As Class_ParseServerLog = New Class_ParseServerLog
        newParser.PfadLogFile = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "server.log"

        Dim ClientTemp As Integer
        ClientTemp = newParser.ServerClients
        Dim MsgStatus1 As Boolean = newParser.StatusLogfileread
        Dim MsgStatus2 As Boolean = newParser.StatusClients
        Dim MsgStatus3 As Boolean = newParser.StatusLogParsing

        Dim ts As TimeSpan = sw.Elapsed
        sw.Stop()
        Dim CPUElapsed As String
        ' Hours, minutes and seconds pad to two digits and milliseconds to three, so 1.234 s
        ' prints as "00:00:01.234".
        CPUElapsed = String.Format("{0:00}:{1:00}:{2:00}.{3:000}", ts.Hours, ts.Minutes, ts.Seconds, ts.Milliseconds)
        Console.WriteLine("RunTime " & CPUElapsed)
    End Sub

    Private Sub cmd_AutoStart_Click(sender As Object, e As EventArgs) Handles cmd_AutoStart.Click

        ' Both a list selection and a name set by ListBox1_SelectedIndexChanged are required;
        ' without either, nothing is written.
        If ListBox1.SelectedItem Is Nothing Or stServerName = "" Then
            Exit Sub 'no server found
        End If
        sQueue = Chb_Queue.Checked
        ' ServerTimeAdd runs first so that its sTimeNotAdded result can gate the INI write below.
        Try
            Call ServerTimeAdd()
        Catch ex As FormatException
            ' A date or time box left empty cannot be parsed; nothing has been written.
            MessageBox.Show(My.Resources.Resources_Lang.fieldsfill, "ACC-ServerManager")
            Exit Sub
        End Try
        'save
        If Not sTimeNotAdded Then Call ServerTimeSave(stServerName)

    End Sub

    ''' <summary>
    ''' Each pick reloads the boxes and the lobby and port fields from that setting's Server.ini, so
    ''' a later save uses the values of the setting now shown.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        'read
        If ListBox1.SelectedItem Is Nothing Then
            Exit Sub
        End If
        stServerName = ListBox1.SelectedItem.ToString()
        Call ServerTimeRead(stServerName)
    End Sub

    ''' <summary>
    ''' Writes the window typed in the boxes into Tab_AutoRunServer. It either updates the existing
    ''' row for stServerName after a Yes, or builds a new row. It then saves through
    ''' AutoRunServerTA, reloads the table, raises both global change flags and logs the change.
    ''' </summary>
    Private Sub ServerTimeAdd() 'ADD Config
        sTimeNotAdded = False
        'get data autostart
        Dim dataStart As String = "#" & Num_ServStartJahr.Text & "-" & Num_ServStartMonat.Text & "-" & Num_ServStartTag.Text & "  " & Num_ServStartStunde.Text & ":" & Num_ServStartMinute.Text & ":00#"
        Dim dataStop As String = "#" & Num_ServStoppJahr.Text & "-" & Num_ServStoppMonat.Text & "-" & Num_ServStoppTag.Text & "  " & Num_ServStoppStunde.Text & ":" & Num_ServStoppMinute.Text & ":00#"
        Dim dtAutoStart As DateTime = DateParsing(dataStart, "")
        Dim dtAutoStop As DateTime = DateParsing(dataStop, "")
        Dim Status As Integer
        Dim ServerPID As Integer

        'find entry in tab
        Dim rowIMdex As Integer
        rowIMdex = DSet_ServerTimer.Tab_AutoRunServer.Rows.Count
        If rowIMdex > 0 Then   'name serach
            ' Scans from the last row down, acts only on the first name match and then leaves the
            ' method, so duplicate names further up are not updated.
            For i As Integer = rowIMdex - 1 To 0 Step -1
                If DSet_ServerTimer.Tab_AutoRunServer(i).Servername = stServerName Then
                    Dim yourResult As DialogResult
                    yourResult = MessageBox.Show(My.Resources.Resources_Lang.autostartsetting, "ACC-ServerManager", MessageBoxButtons.YesNo)
                    ' Any answer other than Yes leaves both the row and the INI unchanged.
                    If yourResult <> System.Windows.Forms.DialogResult.Yes Then
                        sTimeNotAdded = True
                        Exit Sub
                    End If
                    'eintrag gefunden
                    ServerPID = InI.PIDRead(DSet_ServerTimer.Tab_AutoRunServer(i).Servername)
                    ' The PID is stored only when Process_Aktiv reports the accServer process with
                    ' the PID from InI.PIDRead as active; otherwise 0 is stored.
                    If Process_Aktiv("accServer", ServerPID, Status) = True Then
                        'Server aktiv
                        DSet_ServerTimer.Tab_AutoRunServer(i).PID = ServerPID
                    Else
                        'server inaktiv
                        DSet_ServerTimer.Tab_AutoRunServer(i).PID = 0
                    End If

                    ' TCP and UDP of an existing row are kept; only the lobby name, the window and
                    ' the queue flag are replaced.
                    DSet_ServerTimer.Tab_AutoRunServer(i).Lobbyname = stLobyName
                    DSet_ServerTimer.Tab_AutoRunServer(i).Start = dtAutoStart
                    DSet_ServerTimer.Tab_AutoRunServer(i).Stopp = dtAutoStop
                    DSet_ServerTimer.Tab_AutoRunServer(i).Queue = sQueue
                    ' Update writes the table changes to the store and Fill reloads the table, so
                    ' the grid shows what was actually stored.
                    AutoRunServerTA.Update(DSet_ServerTimer.Tab_AutoRunServer)
                    AutoRunServerTA.Fill(DSet_ServerTimer.Tab_AutoRunServer)

                    GlobChangeServerAdd = True : GlobChangeServerStatus = True
                    Call Log_AccServer("Server '" & stServerName & "' - " & My.Resources.Resources_Lang.serverchangetimer)
                    Exit Sub
                End If
            Next
        End If

        'Eintrag nicht gefunden > NEU
        Dim row As DSet_ServerTimer.Tab_AutoRunServerRow = DSet_ServerTimer.Tab_AutoRunServer.NewTab_AutoRunServerRow
        ServerPID = InI.PIDRead(stServerName)
        If Process_Aktiv("accServer", ServerPID, Status) = True Then
            'Server aktiv
            row.PID = ServerPID
        Else
            'server inaktiv
            row.PID = 0
        End If

        row.Servername = stServerName
        row.Lobbyname = stLobyName
        row.Start = dtAutoStart
        row.Stopp = dtAutoStop
        ' The INI may have no port, so the text can still be "NA".
        Dim iTCP As Integer
        Dim iUDP As Integer
        ' Or evaluates both TryParse calls; if either text fails, for example "NA", the add stops
        ' and no row is written.
        If Not Integer.TryParse(stTCP, iTCP) Or Not Integer.TryParse(stUDP, iUDP) Then
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "TCP/UDP", "ACC-ServerManager")
            sTimeNotAdded = True
            Exit Sub
        End If
        ' This is reached only after both texts have parsed, so CInt cannot fail here.
        row.TCP = CInt(stTCP)
        row.UDP = CInt(stUDP)
        row.Queue = sQueue
        DSet_ServerTimer.Tab_AutoRunServer.Rows.Add(row)
        AutoRunServerTA.Update(DSet_ServerTimer.Tab_AutoRunServer)
        AutoRunServerTA.Fill(DSet_ServerTimer.Tab_AutoRunServer)
        Call Log_AccServer("Server '" & stServerName & "' - " & My.Resources.Resources_Lang.serveraddtimer)
        GlobChangeServerAdd = True : GlobChangeServerStatus = True


    End Sub

    ''' <summary>
    ''' Deletes the grid's current row from the table and the store after confirmation. Any
    ''' exception ends the delete, restores the table and is shown in a message.
    ''' </summary>
    Private Sub Cmb_TimerstartDelete_Click(sender As Object, e As EventArgs) Handles Cmb_TimerstartDelete.Click
        Try
            If Grid_AutoRunServer.RowCount > 0 Then
                Dim _result As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.deletetimer, _
                                                              "ACC ServerManager", MessageBoxButtons.YesNo)
                Select Case _result
                    ' No closes the dialog without any change.
                    Case Windows.Forms.DialogResult.No
                    Case Windows.Forms.DialogResult.Yes
                        Dim ServerName As String
                        ' The name is read from grid column 3 before RemoveCurrent, since
                        ' afterwards the current row is a different one; it is used only for the
                        ' log line.
                        ServerName = Grid_AutoRunServer.CurrentRow.Cells(3).Value
                        ' EndEdit commits any pending cell edit, so RemoveCurrent and Update work
                        ' on committed data.
                        Tab_AutoRunServerBS.EndEdit()
                        Tab_AutoRunServerBS.RemoveCurrent()
                        AutoRunServerTA.Update(DSet_ServerTimer.Tab_AutoRunServer)
                        AutoRunServerTA.Fill(DSet_ServerTimer.Tab_AutoRunServer)
                        GlobChangeServerAdd = True : GlobChangeServerStatus = True
                        Call Log_AccServer("Server '" & ServerName & "' - " & My.Resources.Resources_Lang.serverdeletetimer)
                End Select
            Else
                MessageBox.Show(My.Resources.Resources_Lang.listselection, "ACC-ServerManager")
            End If
        Catch ex As Exception
            DSet_ServerTimer.Tab_AutoRunServer.RejectChanges()
            MessageBox.Show(ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles Frm_Main's autorun timer; the button's text and colour show the new state.
    ''' </summary>
    Private Sub cmd_Timer_Click(sender As Object, e As EventArgs) Handles cmd_Timer.Click
        'timer start 
        If Frm_Main.Timer_ServerTimerstart.Enabled = True Then
            'stopp
            Frm_Main.Timer_ServerTimerstart.Enabled = False
            cmd_Timer.Text = "Autorun Start"
            cmd_Timer.BackColor = System.Drawing.SystemColors.Control
            Exit Sub
        End If

        ' Reached only when the timer was off, because the branch above exits.
        If Frm_Main.Timer_ServerTimerstart.Enabled = False Then 'start
            Frm_Main.Timer_ServerTimerstart.Enabled = True
            cmd_Timer.Text = "Autorun Stopp"
            cmd_Timer.BackColor = System.Drawing.Color.Salmon
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fills the ten date/time boxes and stLobyName, stTCP and stUDP from the setting's Server.ini.
    ''' When the Start or Stopp key is missing it defaults to the current moment, so both sets of
    ''' boxes then show now.
    ''' </summary>
    Private Sub ServerTimeRead(SSettingName As String)
        Dim ServerPfad As String = GlobSettingPfad & "\" & SSettingName & "\" & "Server.ini"

        ' ServerTimeSave stores the "#...#" text built from the boxes, and DateParsing reads that
        ' same form back here.
        Dim stAutoStart As String = InI.INI_ReadValueFromFile("Server", "Start", DateTime.Now, ServerPfad)
        Dim stAutoStop As String = InI.INI_ReadValueFromFile("Server", "Stopp", DateTime.Now, ServerPfad)
        Dim dtAutoStart As DateTime = DateParsing(stAutoStart, "")
        Dim dtAutoStop As DateTime = DateParsing(stAutoStop, "") 'codiert im INI

        stLobyName = InI.INI_ReadValueFromFile("Server", "Lobbyname", "", ServerPfad)
        stTCP = InI.INI_ReadValueFromFile("Server", "TCP", "NA", ServerPfad)
        stUDP = InI.INI_ReadValueFromFile("Server", "UDP", "NA", ServerPfad)


        ' The box text is plain integer text, so minute 5 shows as "5", not "05".
        Num_ServStartTag.Text = dtAutoStart.Day
        Num_ServStartMonat.Text = dtAutoStart.Month
        Num_ServStartJahr.Text = dtAutoStart.Year
        Num_ServStartStunde.Text = dtAutoStart.Hour
        Num_ServStartMinute.Text = dtAutoStart.Minute

        Num_ServStoppTag.Text = dtAutoStop.Day
        Num_ServStoppMonat.Text = dtAutoStop.Month
        Num_ServStoppJahr.Text = dtAutoStop.Year
        Num_ServStoppStunde.Text = dtAutoStop.Hour
        Num_ServStoppMinute.Text = dtAutoStop.Minute

        Txt_ServerName.Text = stLobyName
    End Sub

    ''' <summary>
    ''' Saves the box values as Start and Stopp in the setting's Server.ini, in the same "#...#"
    ''' form that ServerTimeAdd parsed; any write error is shown in a message and goes no further.
    ''' </summary>
    Private Sub ServerTimeSave(SSettingName As String)
        'ADD Config
        Dim cSetting As String = GlobSettingPfad & "\" & SSettingName & "\" & "Server.ini"
        Dim dataStart As String = "#" & Num_ServStartJahr.Text & "-" & Num_ServStartMonat.Text & "-" & Num_ServStartTag.Text & "  " & Num_ServStartStunde.Text & ":" & Num_ServStartMinute.Text & ":00#"
        Dim dataStop As String = "#" & Num_ServStoppJahr.Text & "-" & Num_ServStoppMonat.Text & "-" & Num_ServStoppTag.Text & "  " & Num_ServStoppStunde.Text & ":" & Num_ServStoppMinute.Text & ":00#"
        Try
            InI.INI_WriteValueToFile("Server", "Start", dataStart, cSetting)
            InI.INI_WriteValueToFile("Server", "Stopp", dataStop, cSetting)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "ServerTimeSave " & ex.Message, "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each tick: it updates the clock label, then the state label for the window in the
    ''' boxes, then the grid colours if the change flag is set.
    ''' </summary>
    Private Sub Timer_AnzTimerTabelle_Tick(sender As Object, e As EventArgs) Handles Timer_AnzTimerTabelle.Tick
        Dim dataStart As String = "#" & Num_ServStartJahr.Text & "-" & Num_ServStartMonat.Text & "-" & Num_ServStartTag.Text & "  " & Num_ServStartStunde.Text & ":" & Num_ServStartMinute.Text & ":00#"
        Dim dataStop As String = "#" & Num_ServStoppJahr.Text & "-" & Num_ServStoppMonat.Text & "-" & Num_ServStoppTag.Text & "  " & Num_ServStoppStunde.Text & ":" & Num_ServStoppMinute.Text & ":00#"
        ' "yyy" prints at least three year digits, so a four-digit year shows in full.
        Lab_Time.Text = DateTime.Now.ToString("dd.MM.yyy HH:mm:ss")

        ' A box emptied with Backspace cannot be parsed yet; the state line then waits a tick.
        Try
            ' The DateTime from DateParsing is held as a String and is converted back to DateTime
            ' when it is passed to TimeControl.
            Dim dtAutoStart As String = DateParsing(dataStart, "")
            Dim dtAutoStop As String = DateParsing(dataStop, "")
            Call TimeControl(dtAutoStart, dtAutoStop)
        Catch ex As FormatException
        End Try
        Call Grid_Update()
    End Sub

    ''' <summary>
    ''' Labels where now lies relative to the window. Example with start 12:00 and stop 13:00 on the
    ''' same day: at 12:30 it shows Date1, at 13:30 date2, and at 11:30 waitingstarttime.
    ''' </summary>
    Public Sub TimeControl(DayStart As DateTime, DayStopp As DateTime)
        Dim dtAutoStart As DateTime = DayStart
        Dim dtAutoStop As DateTime = DayStopp
        Select Case True
            Case (DateTime.Now > dtAutoStart And DateTime.Now < dtAutoStop)
                Lab_Start.Text = My.Resources.Resources_Lang.Date1
            Case (DateTime.Now > dtAutoStart And DateTime.Now > dtAutoStop)
                Lab_Start.Text = My.Resources.Resources_Lang.date2
            Case (DateTime.Now < dtAutoStart And DateTime.Now < dtAutoStop)
                Lab_Start.Text = My.Resources.Resources_Lang.waitingstarttime
            ' Reached when stop is before start and now lies between them, or when now equals
            ' start or stop, since every test uses strict comparisons.
            Case Else
                Lab_Start.Text = My.Resources.Resources_Lang.date3
        End Select
    End Sub

    ''' <summary>
    ''' Does nothing unless GlobChangeServerStatus is set, for example by Load, ServerTimeAdd or the
    ''' delete handler. When set, it reloads the table, colours column 0 of each row and clears the
    ''' flag.
    ''' </summary>
    Private Sub Grid_Update()
        If GlobChangeServerStatus = True Then
            AutoRunServerTA.Fill(DSet_ServerTimer.Tab_AutoRunServer)
            Grid_AutoRunServer.Update()
            Dim RowIndex As Integer = DSet_ServerTimer.Tab_AutoRunServer.Rows.Count
            If RowIndex = 0 Then
                GlobChangeServerStatus = False
                Exit Sub
            End If
            ' Grid row i is coloured from table row i, so this relies on the grid showing rows in
            ' table order.
            For i As Integer = RowIndex - 1 To 0 Step -1
                'ServerPID
                Dim intPid As Integer
                Dim strPid As String
                strPid = DSet_ServerTimer.Tab_AutoRunServer(i).PID
                ' An empty PID text counts as 0; any other text must parse as an integer.
                If strPid = "" Then
                    intPid = 0
                Else
                    intPid = Integer.Parse(strPid)
                End If

                'name serach
                Dim ServerName As String = DSet_ServerTimer.Tab_AutoRunServer(i).Servername
                Dim dtStartTime As DateTime = DSet_ServerTimer.Tab_AutoRunServer(i).Start
                Dim dtStoppTime As DateTime = DSet_ServerTimer.Tab_AutoRunServer(i).Stopp
                Dim dtTimeNow As DateTime = DateTime.Now
                Dim ServerLobbyName As String = DSet_ServerTimer.Tab_AutoRunServer(i).Lobbyname
                ' Inside the window, PID 0 leaves the cell as it is and PID > 0 paints it green.
                ' Past the stop time, PID -1 paints red and any other PID tan. Before both times
                ' paints yellow. Any other case, e.g. stop before start, paints fuchsia. Example:
                ' PID "" becomes 0 and, with now inside the window, matches the first case, so the
                ' cell is not recoloured.
                Select Case True
                    Case (dtTimeNow > dtStartTime And dtTimeNow < dtStoppTime And intPid = 0)
                    Case (dtTimeNow > dtStartTime And dtTimeNow < dtStoppTime And intPid > 0)
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.LimeGreen
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.LimeGreen
                    Case (dtTimeNow > dtStartTime And dtTimeNow > dtStoppTime And intPid = -1)
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Red
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Red
                    Case (dtTimeNow > dtStartTime And dtTimeNow > dtStoppTime)
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Tan
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Tan
                    Case (dtTimeNow < dtStartTime And dtTimeNow < dtStoppTime)
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Yellow
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Yellow
                    Case Else
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Fuchsia
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Fuchsia
                End Select
            Next

        End If
        GlobChangeServerStatus = False
    End Sub

    ''' <summary>
    ''' Both year boxes start at the current year and list that year and the next two.
    ''' </summary>
    Private Sub initJahre()
        Dim year As Integer
        year = DateTime.Now.Year 'derzeit
        Num_ServStartJahr.Text = year
        Num_ServStoppJahr.Text = year
        Dim j As Integer
        For j = 1 To 3   '3 jahre als Autostart 
            Num_ServStartJahr.Items.Add(year)
            Num_ServStoppJahr.Items.Add(year)
            year = year + 1

        Next
    End Sub
    Private Sub initMonate()
        Dim month As Integer
        month = DateTime.Now.Month 'derzeit
        Num_ServStartMonat.Text = month
        Num_ServStoppMonat.Text = month
        Dim i As Integer
        ' In VB a variable declared in a loop without an initializer keeps its value between
        ' passes, so monthtemp runs from 1 to 12; adding "= 0" to the Dim would list twelve 1s.
        For i = 1 To 12
            Dim monthtemp As Integer
            monthtemp = monthtemp + 1
            Num_ServStartMonat.Items.Add(monthtemp)
            Num_ServStoppMonat.Items.Add(monthtemp)
        Next
    End Sub

    Private Sub initTage()
        Dim Day As Integer
        Day = DateTime.Now.Day 'derzeit
        Num_ServStartTag.Text = Day
        Num_ServStoppTag.Text = Day
        Dim i As Integer
        For i = 1 To 31
            Dim DayTemp As Integer
            ' DayTemp keeps its value between passes in the same way, so the lists hold 1 to 31
            ' for every month; days past the month's end are cut back by the clamp routines.
            DayTemp = DayTemp + 1
            Num_ServStartTag.Items.Add(DayTemp)
            Num_ServStoppTag.Items.Add(DayTemp)
        Next
    End Sub

    ''' <summary>
    ''' Hours are listed from 0 to 23; the start box begins at 12 and the stop box at 13, as text.
    ''' </summary>
    Private Sub initStunden()
        Dim Stunde As Integer
        Num_ServStartStunde.Text = "12"
        Num_ServStoppStunde.Text = "13"
        Dim i As Integer
        For i = 1 To 24
            Num_ServStartStunde.Items.Add(Stunde)
            Num_ServStoppStunde.Items.Add(Stunde)
            Stunde = Stunde + 1
        Next
    End Sub

    Private Sub Num_ServStartJahr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStartJahr.KeyPress
        ' Only digits (48 to 57), Backspace (8) and Enter (13) get through; every other character is swallowed.
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Same filter as the start year box; it keeps typed text numeric for the CInt calls in
    ''' CheckStartDatum.
    ''' </summary>
    Private Sub Num_ServStartMonat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStartMonat.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStartTag_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStartTag.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStartStunde_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStartStunde.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStartMinute_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStartMinute.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStoppJahr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStoppJahr.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStoppMonat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStoppMonat.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStoppTag_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStoppTag.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStoppStunde_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStoppStunde.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Num_ServStoppMinute_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Num_ServStoppMinute.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        Select Case key
            Case 48 To 57
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Twelve entries, 0, 5, and so on up to 55; any other minute can still be typed and is clamped
    ''' to 0 to 59.
    ''' </summary>
    Private Sub initMinuten()
        Dim Minute As Integer
        Num_ServStartMinute.Text = "00"
        Num_ServStoppMinute.Text = "00"
        Dim i As Integer
        For i = 1 To 12
            Num_ServStartMinute.Items.Add(Minute)
            Num_ServStoppMinute.Items.Add(Minute)
            Minute = Minute + 5
        Next
    End Sub

    ''' <summary>
    ''' Skips when any box is empty, since CInt("") would throw. Only the box text is corrected; the
    ''' locals keep the typed values except for month and year.
    ''' </summary>
    Private Sub CheckStartDatum()
        If Num_ServStartJahr.Text = "" Or _
            Num_ServStartMonat.Text = "" Or _
            Num_ServStartTag.Text = "" Or _
            Num_ServStartStunde.Text = "" Or _
            Num_ServStartMinute.Text = "" Then
            Exit Sub
        End If
        Dim tYear As Integer = CInt(Num_ServStartJahr.Text)
        Dim tMonth As Integer = CInt(Num_ServStartMonat.Text)
        Dim tDay As Integer = CInt(Num_ServStartTag.Text)
        Dim tHour As Integer = CInt(Num_ServStartStunde.Text)
        Dim tMinute As Integer = CInt(Num_ServStartMinute.Text)
        Dim maxDay As Integer

        ' Month and year are clamped first, and kept in the locals, because DaysInMonth throws
        ' outside 1 to 12 and 1 to 9999.
        If tMonth < 1 Then
            Num_ServStartMonat.Text = 1
            tMonth = 1
        ElseIf tMonth > 12 Then
            Num_ServStartMonat.Text = 12
            tMonth = 12
        End If

        If tYear < 1 Then
            Num_ServStartJahr.Text = 1
            tYear = 1
        ElseIf tYear > 9999 Then
            Num_ServStartJahr.Text = 9999
            tYear = 9999
        End If

        ' Example: month 4 gives maxDay 30, so day 31 becomes 30; month 13 is first cut to 12,
        ' which gives 31.
        maxDay = System.DateTime.DaysInMonth(tYear, tMonth)
        If tDay < 1 Then
            Num_ServStartTag.Text = 1
        ElseIf tDay > maxDay Then
            Num_ServStartTag.Text = maxDay
        End If

        If tHour < 0 Then
            Num_ServStartStunde.Text = 0
        ElseIf tHour > 23 Then
            Num_ServStartStunde.Text = 23
        End If

        If tMinute < 0 Then
            Num_ServStartMinute.Text = 0
        ElseIf tMinute > 59 Then
            Num_ServStartMinute.Text = 59
        End If
    End Sub

    ''' <summary>
    ''' Applies the same clamping as CheckStartDatum, in the same order, to the five stop boxes.
    ''' </summary>
    Private Sub CheckStoppDatum()
        If Num_ServStoppJahr.Text = "" Or _
            Num_ServStoppMonat.Text = "" Or _
            Num_ServStoppTag.Text = "" Or _
            Num_ServStoppStunde.Text = "" Or _
            Num_ServStoppMinute.Text = "" Then
            Exit Sub
        End If
        Dim tYear As Integer = CInt(Num_ServStoppJahr.Text)
        Dim tMonth As Integer = CInt(Num_ServStoppMonat.Text)
        Dim tDay As Integer = CInt(Num_ServStoppTag.Text)
        Dim tHour As Integer = CInt(Num_ServStoppStunde.Text)
        Dim tMinute As Integer = CInt(Num_ServStoppMinute.Text)
        Dim maxDay As Integer

        If tMonth < 1 Then
            Num_ServStoppMonat.Text = 1
            tMonth = 1
        ElseIf tMonth > 12 Then
            Num_ServStoppMonat.Text = 12
            tMonth = 12
        End If

        If tYear < 1 Then
            Num_ServStoppJahr.Text = 1
            tYear = 1
        ElseIf tYear > 9999 Then
            Num_ServStoppJahr.Text = 9999
            tYear = 9999
        End If

        maxDay = System.DateTime.DaysInMonth(tYear, tMonth)
        If tDay < 1 Then
            Num_ServStoppTag.Text = 1
        ElseIf tDay > maxDay Then
            Num_ServStoppTag.Text = maxDay
        End If

        If tHour < 0 Then
            Num_ServStoppStunde.Text = 0
        ElseIf tHour > 23 Then
            Num_ServStoppStunde.Text = 23
        End If

        If tMinute < 0 Then
            Num_ServStoppMinute.Text = 0
        ElseIf tMinute > 59 Then
            Num_ServStoppMinute.Text = 59
        End If
    End Sub

End Class
End Namespace
