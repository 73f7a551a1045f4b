' These are the event handlers and helpers of the server form, which watch and control accServer
' processes. Most setting controls only set GlobTxtChanged so other code can tell the form has
' unsaved edits, while the season radio buttons re-filter the track data. Timer1 compares
' GlobServerPId with the running processes to switch the start and stop buttons, and drops rows of
' Tab_RunServer whose process is gone. TimerAutoRun walks Tab_AutoRunServer and starts or kills a
' server when its time window opens or closes. Both tables live in DSet_RunServer, which is
' written to and read from RunServer.xml as a whole.
Namespace AccServerManagerV4
Partial Public Class Form_Server
    Inherits System.Windows.Forms.Form

    'geänderte Werte
    Private Sub Chb_PflichtReifenW_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Chb_PflichtReifenW.CheckedChanged
        ' Each handler in this group only raises the shared GlobTxtChanged flag and does not
        ' validate the value or save anything.
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_PflichtFahrerW_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_PflichtFahrerW.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RButton1.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RButton2.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_BoP_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_BoPAktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AssistR_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AssistR.CheckedChanged
        GlobTxtChanged = True
    End Sub

    'Listbox Strecken

    Sub FillTrack()
        ' Select Case True runs the first Case whose radio button is checked, so only one season
        ' filter is applied. If no season button is checked, the previous filter on ACCTracks
        ' stays as it is.
        Select Case True
            Case RButton_S0.Checked
                ACCTracks.Filter = "Saisson = 0"
            Case RButton_S1.Checked
                ACCTracks.Filter = "Saisson = 2018"
            Case RButton_S2.Checked
                ACCTracks.Filter = "Saisson = 2019"
            Case RButton_S3.Checked
                ACCTracks.Filter = "Saisson = 2020"
        End Select
    End Sub
    Sub FillTrack_2018()

        ' The combo box is cleared before adding, so repeated calls replace the list instead of
        ' appending duplicates, and index 0 is selected so a track is always chosen after a
        ' refill.
        comb_track.Items.Clear()
        comb_track.Items.AddRange(New String() {"Nürburgring", "Misano", "Paul Ricard", "Hungaroring", "Zolder", "Monza", "Spa", "Silverstone", "Brands Hatch", "Barcelona", "Zandvoort"})
        comb_track.SelectedIndex = 0
    End Sub

    Sub FillTrack_2019()
        comb_track.Items.Clear()
        comb_track.Items.AddRange(New String() {"Nürburgring 2019", "Misano 2019", "Paul Ricard 2019", "Hungaroring 2019", "Zolder 2019", "Monza 2019", "Spa 2019", "Silverstone 2019", "Brands Hatch 2019", "Barcelona 2019", "Zandvoort 2019", "Kyalami 2019", "Mount Panorama 2019", "Suzuka 2019", "Laguna Seca 2019"})
        comb_track.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the button that becomes checked and on the one that becomes
    ''' unchecked, so FillTrack can run twice per switch. That is harmless because FillTrack only
    ''' reads which button is checked now.
    ''' </summary>
    Private Sub RButton_S1_CheckedChanged(sender As Object, e As EventArgs) Handles RButton_S1.CheckedChanged
        FillTrack()
        GlobTxtChanged = True
    End Sub

    Private Sub RButton_S2_CheckedChanged(sender As Object, e As EventArgs) Handles RButton_S2.CheckedChanged
        FillTrack()
        GlobTxtChanged = True
    End Sub

    Private Sub RButton_S3_CheckedChanged(sender As Object, e As EventArgs) Handles RButton_S3.CheckedChanged
        FillTrack()
        GlobTxtChanged = True
    End Sub

    Private Sub txt_ServRename_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Whitelist of character codes: digits, letters, underscore, 127 and backspace (8) pass
        ' through. Any other key, for example '-' (45) or a space (32), reaches Case Else, and
        ' e.Handled = True stops it from reaching the text box.
        Dim keyAscii As Integer = CInt(Asc(e.KeyChar))
        Select Case keyAscii
            Case 48 To 57 '0-9             'NumberKeys
            Case 65 To 90 'A-Z             'UpperCaseLetters
            Case 97 To 122 'a-z            'LowerCaseLetters
            Case 95, 127 ' '_' 'Delete    'Unterstrich; Entf-Taste
            Case 8 ' BACKSPACE key         'Rücktaste
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub ChB_ServRename_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub


    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        RunserverListStop()
    End Sub

    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs) Handles ListBox2.DoubleClick
        ' The null check covers a double click on an empty area of the list, where SelectedItem is
        ' Nothing and ToString would fail.
        If Not ListBox2.SelectedItem Is Nothing Then
            Dim echo As String
            echo = ListBox2.SelectedItem.ToString
            txt_Eingangsliste.Text = echo
        End If
    End Sub


    Private Sub cmd_ElisteDel_Click(sender As Object, e As EventArgs) Handles cmd_ElisteDel.Click
        txt_Eingangsliste.Text = ""
    End Sub

    Private Sub cmd_BoPDel_Click(sender As Object, e As EventArgs) Handles cmd_BoPDel.Click
        txt_BoPListe.Text = ""
    End Sub

    Private Sub cmd_stopp_Click(sender As Object, e As EventArgs) Handles cmd_stopp.Click
        ' Int32.Parse throws on an empty or non-numeric id, and GetProcessById throws when no such
        ' process exists. Both cases end in the Catch and show the error box.
        Dim pid As String = GlobServerPId
        Try
            Using myProcess As Process = Process.GetProcessById(Int32.Parse(pid))
                ' The name check keeps a reused PID that now belongs to another program from being
                ' killed. WaitForExit blocks the UI thread until the server process has actually
                ' ended.
                If myProcess.ProcessName = "accServer" Then
                    myProcess.Kill()
                    myProcess.WaitForExit()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " cmd_stopp_Click Form_Server ", "ACC-ServerManager")
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Dim myproc() As Process = Process.GetProcesses
            Dim processName As String
            Dim processPid As Integer
            ' "yyy" prints the year with at least three digits, so a four-digit year appears in
            ' full, for example 05.03.2024 14:07:09.
            Lab_Time.Text = DateTime.Now.ToString("dd.MM.yyy HH:mm:ss")
            Dim MyPid = GlobServerPId
            Dim isTrue As Boolean
            ' isTrue is overwritten on every pass, and Exit For keeps it True once the matching
            ' accServer is found. If no process matches, the last pass leaves it False, and with
            ' no processes at all it keeps its default False.
            For Each p As Process In myproc
                processPid = p.Id
                processName = p.ProcessName
                If processPid = MyPid And processName = "accServer" Then
                    isTrue = True
                    Exit For
                Else
                    isTrue = False
                End If
            Next
            ' The start and stop buttons are always set opposite to each other, so only one of
            ' them can be used at a time.
            If isTrue = True Then
                cmd_stopp.Enabled = True
                cmd_stopp.BackColor = Color.FromArgb(255, 128, 128)
                cmd_start.Enabled = False
                cmd_start.BackColor = SystemColors.Control
            ElseIf isTrue = False Then
                cmd_stopp.Enabled = False
                cmd_stopp.BackColor = SystemColors.Control
                cmd_start.Enabled = True
                cmd_start.BackColor = Color.FromArgb(179, 210, 182)
            End If
            ' The loop runs backwards because RemoveAt shifts later rows down. With three rows,
            ' removing row 2 leaves rows 1 and 0 at their indexes for the next passes.
            For i = (Me.DSet_RunServer.Tab_RunServer.Rows.Count - 1) To 0 Step -1
                Try
                    ' A PID that cannot be parsed, or a process that no longer exists, throws, and
                    ' the Catch then deletes that row. A row whose PID now belongs to a process
                    ' with another name is kept but not marked active.
                    Dim pidnum As Integer = Integer.Parse(Me.DSet_RunServer.Tab_RunServer.Item(i).PID)
                    Dim myProcess As Process = Process.GetProcessById(pidnum)
                    If myProcess.ProcessName = "accServer" Then
                        Me.DSet_RunServer.Tab_RunServer.Item(i).Aktiv = True
                    End If
                Catch ex As Exception
                    Me.DSet_RunServer.Tab_RunServer.Rows.RemoveAt(i)
                End Try
            Next
            ' TimeControl runs on every tick, so the start/stop status label follows the clock
            ' without its own timer.
            TimeControl()
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " Timer1_Tick ", "ACC-ServerManager")
        End Try
    End Sub

    'TimeControl
    Sub TimeControl()
        Dim TimeStart As Date
        Dim TimeStopp As Date

        ' Both pickers go through DateParsing, so the comparisons below use its results and not
        ' the raw picker values.
        TimeStart = DateParsing(DTPick_DayStart.Value, "")
        TimeStopp = DateParsing(DTPick_DayStopp.Value, "")

        ' With start 10:00 and stop 12:00, the time 11:00 hits the first case, 13:00 the second
        ' and 09:00 the third. If the start is later than the stop, for example start 14:00, stop
        ' 12:00, now 13:00, no case matches and Case Else shows date3. A time exactly equal to a
        ' bound also falls through to Case Else.
        Select Case True
            Case DateTime.Now > TimeStart And DateTime.Now < TimeStopp 'Innerhalb Start-Stopp-Zeit
                Lab_Start.Text = My.Resources.Resources_Lang.Date1
            Case DateTime.Now > TimeStart And DateTime.Now > TimeStopp 'Stopp-ZeitVorbei
                Lab_Start.Text = My.Resources.Resources_Lang.date2
            Case DateTime.Now < TimeStart And DateTime.Now < TimeStopp 'Startzeit Wartend
                Lab_Start.Text = My.Resources.Resources_Lang.waitingstarttime
            Case Else
                Lab_Start.Text = My.Resources.Resources_Lang.date3
        End Select
    End Sub
    'TimeControl

    'Serververwaltung
    'Add:
    Sub ServerRunAdd()
        ' Records the server just started from this form as a new Tab_RunServer row. It reads
        ' GlobServerPId and GlobServerExeName as they are at call time, so those must already
        ' describe the new process. Timer1 later checks the row against live processes and removes
        ' it when the PID is gone.
        Try
            Dim Mypid As String
            Dim ServName As String
            Dim Serverexe As String
            Dim PortTCP As String
            Dim PortUDP As String
            Dim ISAktiv As Boolean
            Mypid = GlobServerPId 'pid auslesen
            ServName = txt_servername.Text
            Serverexe = GlobServerExeName
            ISAktiv = True
            PortTCP = txt_tcp.Text
            PortUDP = txt_udp.Text
            Dim SZeile As DSet_RunServer.Tab_RunServerRow = Me.DSet_RunServer.Tab_RunServer.NewTab_RunServerRow
            SZeile.PID = Mypid
            SZeile.Aktiv = ISAktiv
            SZeile.ServerName = ServName
            SZeile.ServerExe = Serverexe
            ' The start time is stored as formatted text and not as a Date, with the same pattern
            ' as the clock label.
            SZeile.Start = DateTime.Now.ToString("dd.MM.yyy HH:mm:ss")
            SZeile.TCP = PortTCP
            SZeile.UDP = PortUDP
            Me.DSet_RunServer.Tab_RunServer.Rows.Add(SZeile)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " ServerRunAdd ", "ACC-ServerManager")
        End Try
    End Sub
    'AutostartServer via Trackerstart
    Sub AutoRunAdd()
        ' Same as ServerRunAdd, except that the name comes from GlobServerName, which TimerAutoRun
        ' sets just before an autostart. The ports are still taken from the form's text boxes.
        Try
            Dim Mypid As String
            Dim ServName As String
            Dim Serverexe As String
            Dim ISAktiv As Boolean
            Dim PortTCP As String
            Dim PortUDP As String
            Mypid = GlobServerPId 'pid auslesen
            ServName = GlobServerName
            Serverexe = GlobServerExeName
            ISAktiv = True
            PortTCP = txt_tcp.Text
            PortUDP = txt_udp.Text
            Dim SZeile As DSet_RunServer.Tab_RunServerRow = Me.DSet_RunServer.Tab_RunServer.NewTab_RunServerRow
            SZeile.PID = Mypid
            SZeile.Aktiv = ISAktiv
            SZeile.ServerName = ServName
            SZeile.ServerExe = Serverexe
            SZeile.Start = DateTime.Now.ToString("dd.MM.yyy HH:mm:ss")
            SZeile.TCP = PortTCP
            SZeile.UDP = PortUDP
            Me.DSet_RunServer.Tab_RunServer.Rows.Add(SZeile)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " AutoRunAdd ", "ACC-ServerManager")
        End Try
    End Sub
    'AutoRun Add
    Sub ServerAutoRunAdd()
        ' The setting text is the key for duplicate checks. If a row with the same Setting exists,
        ' the user is asked. Yes overwrites name, entry list, BoP list, start and stop, but not
        ' the ports or PID. No leaves the table unchanged. Both answers return before any new row
        ' is added, so one setting never gets two rows from here.
        Try
            Dim Serverdata As String
            Dim Mypid As String
            Dim ServName As String
            Dim Setting As String
            Dim EList As String
            Dim BoPList As String
            Dim StartDate As Date
            Dim StoppDate As Date
            Dim PortTCP As String
            Dim PortUDP As String
            ' An empty PID marks the job as not started yet. TimerAutoRun reads "" as 0 and then
            ' launches the server inside the time window.
            Mypid = ""
            ServName = txt_servername.Text
            Setting = txt_settings.Text
            EList = txt_Eingangsliste.Text
            BoPList = txt_BoPListe.Text
            StartDate = DTPick_DayStart.Value
            StoppDate = DTPick_DayStopp.Value
            PortTCP = txt_tcp.Text
            PortUDP = txt_udp.Text

            For i = (Me.DSet_RunServer.Tab_AutoRunServer.Rows.Count - 1) To 0 Step -1
                Serverdata = Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Setting
                If Serverdata = Setting Then
                    Dim result As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.autostartsetting, "ACC-ServerManager", MessageBoxButtons.YesNo)
                    If result = DialogResult.Yes Then
                        Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Servername = ServName
                        Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Entrylist = EList
                        Me.DSet_RunServer.Tab_AutoRunServer.Item(i).BoPlist = BoPList
                        Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Start = StartDate
                        Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Stopp = StoppDate
                        Exit Sub
                    Else
                        Exit Sub
                    End If
                End If
            Next
            Dim SZeile As DSet_RunServer.Tab_AutoRunServerRow = Me.DSet_RunServer.Tab_AutoRunServer.NewTab_AutoRunServerRow
            SZeile.PID = Mypid
            SZeile.Servername = ServName
            SZeile.Start = StartDate
            SZeile.Stopp = StoppDate
            SZeile.Setting = Setting
            SZeile.Entrylist = EList
            SZeile.BoPlist = BoPList
            SZeile.TCP = PortTCP
            SZeile.UDP = PortUDP
            Me.DSet_RunServer.Tab_AutoRunServer.Rows.Add(SZeile)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " ServerAutoRunAdd ", "ACC-ServerManager")
        End Try
    End Sub
    Sub RunServerSave()
        Try
            Dim path As String = GlobMyAccServer & "\RunServer.xml"
            ' WriteXml writes the whole DataSet, so both the running-server table and the autorun
            ' table end up in one file.
            Me.DSet_RunServer.WriteXml(path)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " RunServerSave ", "ACC-ServerManager")
        End Try
    End Sub
    Sub RunServerRead()
        Try
            Dim path As String = GlobMyAccServer & "\RunServer.xml"
            ' The existence check lets a first run start with empty tables instead of showing the
            ' error box for a missing file.
            If FileAction(path, "exist") = 1 Then
                Me.DSet_RunServer.ReadXml(path)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " RunServerRead ", "ACC-ServerManager")
        End Try
    End Sub
    Sub RunserverListStop()
        ' Column 0 of the current grid row is treated as the PID. A missing row or a DBNull cell
        ' ends the method without action.
        If Grid_RunServer.CurrentRow Is Nothing Then Exit Sub
        If Not IsDBNull(Grid_RunServer.CurrentRow.Cells(0).Value) Then
            Dim pid As String = Grid_RunServer.CurrentRow.Cells(0).Value
            Try
                Using myProcess As Process = Process.GetProcessById(Int32.Parse(pid))
                    If myProcess.ProcessName = "accServer" Then
                        myProcess.Kill()
                        myProcess.WaitForExit()
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The order matters: the rename setting is stored first, then the autorun row is added or
    ''' updated, and only then is the DataSet written, so the file contains the change.
    ''' RunServerSave also runs after the No answer, because that answer only leaves
    ''' ServerAutoRunAdd.
    ''' </summary>
    Private Sub cmd_AutoStart_Click(sender As Object, e As EventArgs) Handles cmd_AutoStart.Click
        'Forma letzten Namen übernehmen
        InI.IniServRenameSave(GlobSettingName)
        ServerAutoRunAdd()
        RunServerSave()

    End Sub

    Private Sub TimerAutoRun_Tick(sender As Object, e As EventArgs) Handles TimerAutoRun.Tick
        Dim TimeTabellen_Zeilen_Anzahl As Integer
        TimeTabellen_Zeilen_Anzahl = Me.DSet_RunServer.Tab_AutoRunServer.Rows.Count
        ' With no rows there is nothing to schedule, and the loop bounds would otherwise start at
        ' -1.
        If TimeTabellen_Zeilen_Anzahl = 0 Then Exit Sub
        Dim TimeTrackerPid As Integer
        Dim TimeTrackerServerName As String
        Dim TimeTrackerStartTime As Date
        Dim TimeTrackerStopTime As Date
        Dim TimeTrackerStartString As String
        Dim TimeTrackerTime As Date
        Dim EList As String
        Dim SettingName As String
        For i = (TimeTabellen_Zeilen_Anzahl - 1) To 0 Step -1
            TimeTrackerStartString = Me.DSet_RunServer.Tab_AutoRunServer.Item(i).PID
            ' An empty PID is read as 0, meaning not started. Any other text goes through
            ' Int32.Parse.
            If TimeTrackerStartString = "" Then
                TimeTrackerPid = 0
            Else
                TimeTrackerPid = Int32.Parse(TimeTrackerStartString)
            End If
            TimeTrackerServerName = Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Servername
            TimeTrackerStartTime = DateParsing(Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Start, "")
            TimeTrackerStopTime = DateParsing(Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Stopp, "")
            TimeTrackerTime = DateTime.Now
            EList = Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Entrylist
            SettingName = Me.DSet_RunServer.Tab_AutoRunServer.Item(i).Setting

            ' Each row moves through the cases over successive ticks. Inside the window with PID
            ' 0, the server is started. On the next tick, with a PID, the cell turns green. After
            ' the stop time the process is killed and the cell turns tan. Before the start the
            ' cell is yellow. Any other combination, such as start later than stop or a time
            ' exactly on a bound, turns it fuchsia.
            Select Case True
                Case TimeTrackerTime > TimeTrackerStartTime And TimeTrackerTime < TimeTrackerStopTime And TimeTrackerPid = 0 'Innerhalb Start-Stopp-Zeit and ServerPid = 0
                    ' The entry list is applied and GlobServerName is set before the autostart
                    ' call, which is the order the start path uses. The row then stores whatever
                    ' GlobServerPId holds after that call.
                    ElisteAnwendenAutostart(SettingName, EList)
                    GlobServerName = TimeTrackerServerName
                    MySettingns.ServerAutoStart(SettingName)
                    Me.DSet_RunServer.Tab_AutoRunServer.Item(i).PID = GlobServerPId
                Case TimeTrackerTime > TimeTrackerStartTime And TimeTrackerTime < TimeTrackerStopTime And TimeTrackerPid <> 0 'Innerhalb Start-Stopp-Zeit and ServerPid <> 0
                    ' Grid cell (0, i) is matched to table row i only by position.
                    Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.LimeGreen
                    Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.LimeGreen
                Case TimeTrackerTime > TimeTrackerStartTime And TimeTrackerTime > TimeTrackerStopTime 'Stopp-Zeit Überschritten
                    'Serverstopp
                    Try
                        ' GetProcessById throws when no process has that id, and the Catch then
                        ' only paints the cell. After the PID has been cleared to "", later ticks
                        ' in this case look up id 0 and, in either branch, only repaint the cell
                        ' tan.
                        Using myProcess As Process = Process.GetProcessById(TimeTrackerPid)
                            If myProcess.ProcessName = "accServer" Then
                                myProcess.Kill()
                                myProcess.WaitForExit()
                                ' The PID is cleared only after a real accServer was killed, so
                                ' the row reads as not started if its window opens again.
                                Me.DSet_RunServer.Tab_AutoRunServer.Item(i).PID = ""
                                Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Tan
                                Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Tan
                                LBox_Status.Items.Add(TimeTrackerTime.ToString("dd.MM.yyy HH:mm:ss") & " - Server " & TimeTrackerServerName & " gestoppt!")
                            End If
                            Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Tan
                            Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Tan
                        End Using
                    Catch ex As Exception
                        Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Tan
                        Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Tan
                    End Try
                Case TimeTrackerTime < TimeTrackerStartTime And TimeTrackerTime < TimeTrackerStopTime
                    Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Yellow
                    Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Yellow
                Case Else

                    Grid_AutoRunServer.Item(0, i).Style.BackColor = Color.Fuchsia
                    Grid_AutoRunServer.Item(0, i).Style.SelectionBackColor = Color.Fuchsia
            End Select
            ' Update forces an immediate repaint of the grid, so the colour change shows while the
            ' loop is still running.
            Grid_AutoRunServer.Update()

        Next
    End Sub


    'Autorun Timer
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles cmd_Timer.Click
        ' A single button toggles the autorun timer. Its caption and colour, and PictureBox5, show
        ' the state the timer is in now.
        If TimerAutoRun.Enabled = True Then
            TimerAutoRun.Enabled = False
            cmd_Timer.Text = "Autorun Start"
            cmd_Timer.BackColor = SystemColors.Control
            PictureBox5.BackColor = Color.Salmon
        ElseIf TimerAutoRun.Enabled = False Then
            TimerAutoRun.Enabled = True
            cmd_Timer.Text = "Autorun Stopp"
            cmd_Timer.BackColor = Color.Salmon
            PictureBox5.BackColor = Color.LimeGreen

        End If
    End Sub


    Private Sub Button2_Click_1(sender As Object, e As EventArgs)
        ' This turns the autorun timer off without updating cmd_Timer's caption or PictureBox5.
        TimerAutoRun.Enabled = False
        PictureBox1.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The handler names do not match their controls: the Handles clause decides that this one
    ''' reacts to RadB_FLap3, and the next two to RadB_FLap1 and RadB_FLap2.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadB_FLap3.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RadB_FLap2_CheckedChanged(sender As Object, e As EventArgs) Handles RadB_FLap1.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RadB_FLap3_CheckedChanged(sender As Object, e As EventArgs) Handles RadB_FLap2.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Label51_Click(sender As Object, e As EventArgs) Handles Label51.Click

    End Sub

    Private Sub Chb_Lenkhilfe_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Lenkhilfe.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoLicht_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoLicht.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoWischer_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoWischer.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoMotor_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoMotor.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoPitlimiter_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoPitlimiter.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoSchaltung_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoSchaltung.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoKupplung_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoKupplung.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Ideallinie_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Ideallinie.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub ListBox3_DoubleClick(sender As Object, e As EventArgs) Handles ListBox3.DoubleClick
        If Not ListBox3.SelectedItem Is Nothing Then
            Dim echo As String
            echo = ListBox3.SelectedItem.ToString
            txt_BoPListe.Text = echo
        End If
    End Sub

    Private Sub TrackBar_Safety_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Safety.Scroll
        ' The integer value is turned into label text by implicit conversion. Scroll fires only on
        ' user movement, so a Value set in code does not update the label.
        Label_Savety.Text = TrackBar_Safety.Value
    End Sub

    Private Sub TrackBar_RaceCraft_Scroll(sender As Object, e As EventArgs) Handles TrackBar_RaceCraft.Scroll
        Label_RaceCraft.Text = TrackBar_RaceCraft.Value
    End Sub

    Private Sub TrackBar_TrackM_Scroll(sender As Object, e As EventArgs) Handles TrackBar_TrackM.Scroll
        Label_TrackM.Text = TrackBar_TrackM.Value
    End Sub


    Private Sub Chb_QualyLock_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_QualyLock.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub TrackBar_Zufall_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Zufall.Scroll
        Label_Zufall.Text = TrackBar_Zufall.Value
    End Sub

    Private Sub TrackBar_ATemp_Scroll(sender As Object, e As EventArgs) Handles TrackBar_ATemp.Scroll
        Label_Temp.Text = TrackBar_ATemp.Value
    End Sub

    Private Sub TrackBar_Clouds_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Clouds.Scroll
        ' The slider works in tenths: a value of 7 shows as 0.7, with the decimal separator of the
        ' current culture.
        Label_Wolken.Text = TrackBar_Clouds.Value / 10
    End Sub

    Private Sub TrackBar_Rain_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Rain.Scroll
        ' Same tenths scale as the cloud slider, so a value of 10 shows as 1.
        Label_Rain.Text = TrackBar_Rain.Value / 10
    End Sub

    Private Sub Chb_VorzAbbruch_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_VorzAbbruch.CheckedChanged
        GlobTxtChanged = True
    End Sub

End Class
End Namespace
