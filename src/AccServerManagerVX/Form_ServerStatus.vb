' Shows the running server instances in a grid bound to the Tab_RunServer table of
' DSet_RunServer2, and lets the user stop servers and edit an automatic stop schedule.
' Timer_Status refreshes that table through RunServerStatus and rebinds the grid when the
' started-server total changes. Timer_Clients fills each row's User count from that server's log
' file and sums the counts. The global flags GlobServerAutostartIsRunning and
' GlobServerAllStoppsIsRunning gate both the status refresh and the stop buttons, so they wait or
' skip while an autostart or stop-all is in progress. Schedule values pass between the ini file
' and the controls through the GlobStopptime globals: IniReadServerAutoStopp fills them before
' they are shown, and Button4 sets them from the controls before IniSaveServerAutoStopp writes
' them.
Imports System.Threading
Namespace AccServerManagerVX
Public Class Form_ServerStatus

    Private Sub Form_ServerStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing the source first makes the grid regenerate its columns from the table, which
        ' DGV_Set then formats.
        Grid_RunServer.DataSource = Nothing
        Grid_RunServer.DataSource = DSet_RunServer2.Tables("Tab_RunServer")

        DGV_Set()
        ' A pending restart request is dropped on load; ServerLogRead only reloads the server list
        ' when this flag is set again later.
        GlobChangeServerRunning = False
        AutostopTimeRead()
        ' Only the client timer is started here; it is what fills the User column.
        Timer_Clients.Enabled = True
    End Sub

    Private Sub Form_ServerStatus_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Persists the run-server table when the form closes.
        RunServerSave()
    End Sub

    ''' <summary>
    ''' Indexes columns 0 to 7, so the bound table must give at least eight columns. Column 0 holds
    ''' the PID and column 1 the server name, as read by the stop buttons; column 1 fills whatever
    ''' width the fixed-width columns leave.
    ''' </summary>
    Private Sub DGV_Set()
        Grid_RunServer.Columns(0).Width = 50
        Grid_RunServer.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Grid_RunServer.Columns(2).Width = 300
        Grid_RunServer.Columns(3).Width = 120
        Grid_RunServer.Columns(4).Width = 130
        Grid_RunServer.Columns(5).Width = 50
        Grid_RunServer.Columns(6).Width = 50
        Grid_RunServer.Columns(7).Width = 50

        Grid_RunServer.Columns(1).HeaderText = "Server-Name"
        Grid_RunServer.Columns(2).HeaderText = "Lobby-Name"
        Grid_RunServer.Columns(3).HeaderText = "File-Name"
    End Sub

    ''' <summary>
    ''' Keeps at most one activation box checked, with priority 1, then 2, then 3: if boxes 1 and 3
    ''' are both checked, box 3 is cleared.
    ''' </summary>
    Private Sub CheckboxCheck()
        If CB_Aktiv1.Checked Then
            CB_Aktiv2.Checked = False
            CB_Aktiv3.Checked = False
        ElseIf CB_Aktiv2.Checked Then
            CB_Aktiv1.Checked = False
            CB_Aktiv3.Checked = False
        ElseIf CB_Aktiv3.Checked Then
            CB_Aktiv1.Checked = False
            CB_Aktiv2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the stop schedule from the ini into the globals and then into the controls.
    ''' </summary>
    Public Sub AutostopTimeRead()
        Dim DateaAct As Date

        'Stopp zeit auslesen und umsetzen
        IniReadServerAutoStopp()
        ' New Date throws if the stored year, month or day is out of range, for example month 0.
        DateaAct = New Date(GlobStopptimeJahr, GlobStopptimeMonat, GlobStopptimeTag)
        DatePicker.Value = DateaAct
        nbTimeHour.Value = GlobStopptimeHour
        nbTimeMinute.Value = GlobStopptimeMinute

        ' Values 1 to 6 select RB_Woche1 to RB_Woche6, and 0 selects RB_Woche7; any other value
        ' leaves the radio buttons unchanged.
        Select Case GlobStopptimeWochentag
            Case 1
                RB_Woche1.Checked = True
            Case 2
                RB_Woche2.Checked = True
            Case 3
                RB_Woche3.Checked = True
            Case 4
                RB_Woche4.Checked = True
            Case 5
                RB_Woche5.Checked = True
            Case 6
                RB_Woche6.Checked = True
            Case 0
                RB_Woche7.Checked = True
        End Select

        ' Mode 0 clears all three boxes and modes 1 to 3 check exactly one; other values leave the
        ' boxes as they were.
        Select Case GlobStopptimeAktivArt
            Case 0
                CB_Aktiv1.Checked = False
                CB_Aktiv2.Checked = False
                CB_Aktiv3.Checked = False
            Case 1
                CB_Aktiv1.Checked = True
                CB_Aktiv2.Checked = False
                CB_Aktiv3.Checked = False
            Case 2
                CB_Aktiv1.Checked = False
                CB_Aktiv2.Checked = True
                CB_Aktiv3.Checked = False
            Case 3
                CB_Aktiv1.Checked = False
                CB_Aktiv2.Checked = False
                CB_Aktiv3.Checked = True
        End Select
    End Sub


    Private Sub Timer_Status_Tick(sender As Object, e As EventArgs) Handles Timer_Status.Tick
        Dim GlobServerGesamtStarted_API As Integer

        ' The total is captured before RunServerStatus so a change in the number of started
        ' servers can be detected after the call.
        GlobServerGesamtStarted_API = GlobServerGesamtStartet

        ' Skipped entirely while an autostart or stop-all holds the flags, so the table is not
        ' read while it is being changed.
        If Not GlobServerAutostartIsRunning And Not GlobServerAllStoppsIsRunning Then
            Try
                'Read Servername und PID von der AccServer.exe und GesamtAnzahl die laufen
                RunServerStatus()

                'DGV aktualisieren
                Grid_RunServer.DataSource = DSet_RunServer2.Tables("Tab_RunServer")
                ' When the count changes, the grid is unbound and rebound to regenerate its rows
                ' and columns, and DGV_Set must then restore widths and headers that the
                ' regeneration resets.
                If GlobServerGesamtStartet <> GlobServerGesamtStarted_API Then
                    Grid_RunServer.DataSource = Nothing
                    Grid_RunServer.DataSource = DSet_RunServer2.Tables("Tab_RunServer")
                    DGV_Set()
                End If

                'Label Gesamtserver setzen
                Lab_GesamtServer.Text = GlobServerGesamtStartet

            Catch ex As Exception
                MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " Timer_Status ", "ACC-ServerManager")
            End Try
        End If

    End Sub

    Private Sub Timer_Clients_Tick(sender As Object, e As EventArgs) Handles Timer_Clients.Tick
        ServerLogRead()
    End Sub

    ''' <summary>
    ''' Fills the User column of every run-server row with the client count parsed from that
    ''' server's log file and shows the total.
    ''' </summary>
    Private Sub ServerLogRead()

        Dim ServerName As String
        Dim DateiPlatz As String
        Dim ServerClients As Integer

        'Klasse Parse_LogFile()
        Dim p_Datei As New Class_ParseServerLog()
        Dim p_Read As String
        Dim p_Client As String
        Dim p_Parse As String

        Try

            'Wenn Fehlerlog eine Restart der Servers anfordert dann Jetzt neu ausführen 
            If GlobChangeServerRunning Then
                ' Reloads the run-server table when a restart was requested, then clears the
                ' request so it runs only once.
                RunServerRead()
                GlobChangeServerRunning = False
            End If


            ' The total is reset each tick and rebuilt from the per-row counts.
            GlobServerGesamtUsers = 0

            For GlobServerGesamtStarted As Integer = DSet_RunServer2.Tab_RunServer.Rows.Count - 1 To 0 Step -1

                ServerName = DSet_RunServer2.Tab_RunServer(GlobServerGesamtStarted).ServerName
                ' For a row named S1 this gives GlobSettingPfad\S1\log\server.log.
                DateiPlatz = GlobSettingPfad & "\" & ServerName & "\log\server.log"

                p_Datei.PfadLogFile = DateiPlatz

                ServerClients = p_Datei.ServerClients

                DSet_RunServer2.Tab_RunServer(GlobServerGesamtStarted).User = ServerClients
                GlobServerGesamtUsers += ServerClients

                'Für Debugging ausgabe LogMeldung
                If Not p_Datei.StatusLogfileread Or Not p_Datei.StatusLogParsing Then
                    p_Read = p_Datei.MsgStatusLogfileread
                    p_Client = p_Datei.MsgStatusClients
                    p_Parse = p_Datei.MsgStatusParse

                    Log_AccServer("--- Fehler beim Auslesen der Serverlogdatei " & ServerName & " ---")
                    Log_AccServer("Status read Logdatei: " & p_Read)
                    Log_AccServer("Status read Parsing:  " & p_Parse)
                    Log_AccServer("Status read Clients:  " & p_Client)
                    Log_AccServer("--------------------- ENDE ----------------------------------")
                    Log_AccServer(" ")
                End If
            Next
            ' The typed rows are changed directly, so the grid is refreshed to show the new User
            ' values.
            Grid_RunServer.Refresh()

            Lab_GesamtUser.Text = GlobServerGesamtUsers

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " Timer_Clienten ", "ACC-ServerManager")
        End Try

    End Sub

    ' wird nicht mehr verwendet!
    Private Sub ReadKonsole()
        Dim PID As String
        Dim ServerName As String
        Dim ClientsString As String
        Dim Clients As Integer

        Try

            'Wenn Fehlerlog eine Restart der Servers anfordert dann Jetzt neu ausführen 
            If GlobChangeServerRunning Then
                RunServerRead()
                GlobChangeServerRunning = False
            End If


            ' The total of started servers is taken from DSet_RunServer here, not from
            ' DSet_RunServer2.
            GlobServerGesamtStartet = DSet_RunServer.Tab_RunServer.Rows.Count

            For GlobServerGesamtStarted As Integer = DSet_RunServer.Tab_RunServer.Rows.Count - 1 To 0 Step -1

                PID = DSet_RunServer.Tab_RunServer(GlobServerGesamtStarted).PID
                ServerName = DSet_RunServer.Tab_RunServer(GlobServerGesamtStarted).ServerName

                'Wer ist auf den einzelnen Servers online
                ClientsString = KonsoleRead("accServer", PID)

                'Anzahl der Clienten bestimmen
                Clients = KonsoleClienten(ClientsString)

                DSet_RunServer.Tab_RunServer(GlobServerGesamtStarted).User = Clients

            Next
            Grid_RunServer.Refresh()

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " ReadKonsole ", "ACC-ServerManager")
        End Try
    End Sub

    ' wird nicht mehr verwendet !
    Private Function KonsoleClienten(ConMSG As String) As Integer
        Dim meldung_splitt() As String
        Dim splitter As String = vbCrLf
        Dim länge As Integer
        Dim stelle As Integer
        Dim finden As Integer
        Dim Differenz As Integer
        Dim Menge As Integer
        Dim meldung_filter() As String
        Dim ms As Integer
        Dim gesamtuser As Integer

        meldung_splitt = Split(ConMSG, splitter)
        If meldung_splitt.Length <= 0 Then Return ""
        If meldung_splitt.Length <= 0 Then Return 0

        Dim suchbegriff As String = "client(s) online"
        meldung_filter = Filter(meldung_splitt, suchbegriff)

        'Filter findet nichts gebe 0 zurück
        ms = meldung_filter.Length
        ' No line containing the phrase yields 0.
        If ms <= 0 Then Return 0

        'zur letzten Zeile
        Dim msg As Integer = ms - 1
        ' The count lies between the first colon and the trailing phrase. For "x: 3 client(s)
        ' online", the length is 21, stelle is 3, finden is 16 and Differenz is 2, so Mid returns
        ' " 3", which Trim and the Integer conversion turn into 3.
        If meldung_filter(msg) <> "" Then
            länge = Len(meldung_filter(msg))
            stelle = InStr(meldung_filter(msg), ":") + 1
            finden = Len(suchbegriff)
            Differenz = länge - (stelle + finden)
            gesamtuser = Trim(Mid(meldung_filter(msg), stelle, Differenz))
        End If

        Return gesamtuser


    End Function

    Private Sub Cmd_Stopp_Click(sender As Object, e As EventArgs) Handles Cmd_Stopp.Click
        ' Repeats until the selected server has been stopped or there is nothing to stop, retrying
        ' every 200 ms while an autostart or stop-all is running.
        Do

            'Abbruch Bedingung falls kein Server vorhanden
            If Grid_RunServer.Rows.Count = 0 Then Exit Do

            If Not GlobServerAutostartIsRunning And Not GlobServerAllStoppsIsRunning Then
                ' A row without a PID cannot be stopped, so the loop ends without action.
                If IsDBNull(Grid_RunServer.CurrentRow.Cells(0).Value) Then
                    Exit Do
                Else

                    ' Cells 0 and 1 hold the PID and the server name, matching the column layout
                    ' in DGV_Set.
                    Dim PID As Integer = Grid_RunServer.CurrentRow.Cells(0).Value
                    Dim Server As String = Grid_RunServer.CurrentRow.Cells(1).Value

                    RunserverListStop(PID, Server)

                    Log_AccSM(Date.Now.ToString("dd.MM.yyy HH:mm:ss ") & "Exit While - Buttom Stopp Server ")

                    Exit Sub
                End If
            Else
                Thread.Sleep(200)
                Log_AccSM(Date.Now.ToString("dd.MM.yyy HH:mm:ss ") & "While - Buttom Stopp Server geblockt ")
            End If

        Loop
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form_AccsmLog.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim result As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_1 & " " & My.Resources.Resources_Lang.deletefilemessage_2, "ACC ServerManager", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            ' The log file is deleted only after the user answers Yes.
            FileAction(GlobACCLoggingPfad & "\ACCSM.log", "delete")
        End If
    End Sub


    'Alle Servers stopen
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Waits in 200 ms steps until no autostart or stop-all is running, then takes the stop-all
        ' flag itself, so Timer_Status and the other stop buttons skip until it is released.
        Do
            If Not GlobServerAutostartIsRunning And Not GlobServerAllStoppsIsRunning Then
                GlobServerAllStoppsIsRunning = True
                RunserverStopAll()
                ' After every server is stopped, the stored server state is reset.
                ServerIniReset()
                GlobServerAllStoppsIsRunning = False

                Log_AccSM(Date.Now.ToString("dd.MM.yyy HH:mm:ss ") & "Exit While - ServerAdd Button Server Stopp all")
                Exit Sub
            Else
                Log_AccSM(Date.Now.ToString("dd.MM.yyy HH:mm:ss ") & "While - Button Server Stopp all geblockt ")
                Thread.Sleep(200)
            End If
        Loop
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim DateaAct As Date

        'Neue Stopp zeit
        DateaAct = DatePicker.Value
        GlobStopptimeJahr = DateaAct.Year
        GlobStopptimeMonat = DateaAct.Month
        GlobStopptimeTag = DateaAct.Day
        GlobStopptimeHour = Convert.ToInt32(nbTimeHour.Value)
        GlobStopptimeMinute = Convert.ToInt32(nbTimeMinute.Value)

        ' Reverses the mapping in AutostopTimeRead: RB_Woche7 stores 0. If no radio button is
        ' checked, the previous weekday value stays.
        If RB_Woche1.Checked Then
            GlobStopptimeWochentag = 1
        ElseIf RB_Woche2.Checked Then
            GlobStopptimeWochentag = 2
        ElseIf RB_Woche3.Checked Then
            GlobStopptimeWochentag = 3
        ElseIf RB_Woche4.Checked Then
            GlobStopptimeWochentag = 4
        ElseIf RB_Woche5.Checked Then
            GlobStopptimeWochentag = 5
        ElseIf RB_Woche6.Checked Then
            GlobStopptimeWochentag = 6
        ElseIf RB_Woche7.Checked Then
            GlobStopptimeWochentag = 0
        End If

        ' No checked box stores mode 0, which AutostopTimeRead shows as all boxes cleared.
        If CB_Aktiv1.Checked Then
            GlobStopptimeAktivArt = 1
        ElseIf CB_Aktiv2.Checked Then
            GlobStopptimeAktivArt = 2
        ElseIf CB_Aktiv3.Checked Then
            GlobStopptimeAktivArt = 3
        Else
            GlobStopptimeAktivArt = 0
        End If

        'Daten in die Ini sichern
        IniSaveServerAutoStopp()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'Alle Server stopp wie Timer
        AllServerStopps()
    End Sub


    ''' <summary>
    ''' Reloads only the date and time controls from the ini; the weekday and activation controls
    ''' are left as they are.
    ''' </summary>
    Public Sub viewTimerStopp()

        Dim DateaAct As Date

        IniReadServerAutoStopp()
        DateaAct = New Date(GlobStopptimeJahr, GlobStopptimeMonat, GlobStopptimeTag)
        DatePicker.Value = DateaAct
        nbTimeHour.Value = GlobStopptimeHour
        nbTimeMinute.Value = GlobStopptimeMinute

    End Sub
    Public Sub RunserverListStop2()
        Dim pid As String
        Dim Sname As String
        Dim blieb As String = "Server"

        ' Stops only the process of the selected row, and only when it has a PID.
        If Grid_RunServer.Rows.Count = 0 Then Exit Sub

        If Not IsDBNull(Grid_RunServer.CurrentRow.Cells(0).Value) Then
            pid = Grid_RunServer.CurrentRow.Cells(0).Value
            Sname = Grid_RunServer.CurrentRow.Cells(1).Value

            Try
                Using p As Process = Process.GetProcessById(Int32.Parse(pid))
                    'Damit nicht etwa ein anderes Programm gekillt wird.
                    If p.ProcessName = "accServer" Then
                        p.Kill()
                        ' Waits for the process to exit before logging the stop; any failure, such
                        ' as a PID that no longer exists, is silently ignored.
                        p.WaitForExit()
                        Log_AccServer("Server Stopp - " & Date.Now.ToString("dd.MM.yyy HH:mm:ss") & " - " & blieb & " " & Sname)
                    End If
                End Using

            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Cmb_SrvIniReset_Click(sender As Object, e As EventArgs) Handles Cmb_SrvIniReset.Click
        Dim InitAllFrage As String = My.Resources.Resources_Lang.ResetPIDAllServer

        ' Asks first only when servers are counted as started: Yes stops them all before the
        ' reset, and No cancels the reset.
        If GlobServerGesamtStartet <> 0 Then

            Select Case MessageBox.Show(InitAllFrage, "ACC-ServerManager", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    RunserverStopAll()
                Case DialogResult.No
                    ' Zurück ohne reset
                    Exit Sub
            End Select

        End If

        ' ServerIniReset reports success or failure, and the message shown follows that result.
        If ServerIniReset() Then
            MessageBox.Show(My.Resources.Resources_Lang.ResetPIDAllServerFinish, "ACC-ServerManager")
        Else
            MessageBox.Show(My.Resources.Resources_Lang.ResetPIDAllServerError, "ACC-ServerManager")
        End If
    End Sub

    ''' <summary>
    ''' Clicking a box clears the other two and leaves its own new state, so at most one stays
    ''' checked and unchecking it leaves none, which Button4 stores as mode 0.
    ''' </summary>
    Private Sub CB_Aktiv1_MouseUp(sender As Object, e As MouseEventArgs) Handles CB_Aktiv1.MouseUp
        CB_Aktiv2.Checked = False
        CB_Aktiv3.Checked = False
    End Sub

    Private Sub CB_Aktiv2_MouseUp(sender As Object, e As MouseEventArgs) Handles CB_Aktiv2.MouseUp
        CB_Aktiv1.Checked = False
        CB_Aktiv3.Checked = False
    End Sub

    Private Sub CB_Aktiv3_MouseUp(sender As Object, e As MouseEventArgs) Handles CB_Aktiv3.MouseUp
        CB_Aktiv1.Checked = False
        CB_Aktiv2.Checked = False
    End Sub
End Class
End Namespace
