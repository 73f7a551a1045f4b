' Runs the server tab of Form_Server: trackbars for temperature, clouds, rain and variation,
' starting and stopping the accServer process, the autostart list, key filters for text fields,
' track pack and template buttons, and the weather display. Start, stop and autostart edits
' coordinate through GlobServerAutostartIsRunning and GlobServerAllStoppsIsRunning; handlers poll
' every 200 ms until these are clear, and the batch start sets the first flag while it runs.
' DKlickListbox loads a setting into the globals that ServerStart then reads. Weather data is
' requested by cmbWetterAbruf_Click through cWCall, whose evDownloadCompleted event lands in
' Wetteranzeige, and cmbWeathrTransit_Click copies the results onto the trackbars.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Net.Http
Imports System.Threading
Imports Newtonsoft.Json.Linq
Imports AccServerManagerVX.callwetter

Namespace AccServerManagerVX
Partial Public Class Form_Server
    Inherits Form

    ''' <summary>
    ''' The trackbar holds ten times the shown value. VB's / gives a Double, so a trackbar value of
    ''' 7 shows as 0.7 (formatted by the current culture). Setting GlobTxtChanged marks the setting
    ''' as edited; DKlickListbox clears it again after a load.
    ''' </summary>
    Private Sub TrackBar_Rain_ValueChanged(sender As Object, e As EventArgs) _
        Handles TrackBar_Rain.ValueChanged
        Label_Rain.Text = TrackBar_Rain.Value / 10
        GlobTxtChanged = True
    End Sub
    ''' <summary>
    ''' Same tenfold scale as the rain trackbar, so 3 shows as 0.3.
    ''' </summary>
    Private Sub TrackBar_Clouds_ValueChanged(sender As Object, e As EventArgs) _
        Handles TrackBar_Clouds.ValueChanged
        Label_Wolken.Text = TrackBar_Clouds.Value / 10
        GlobTxtChanged = True
    End Sub
    ''' <summary>
    ''' Temperature is shown one to one, with no scaling.
    ''' </summary>
    Private Sub TrackBar_ATemp_ValueChanged(sender As Object, e As EventArgs) _
        Handles TrackBar_ATemp.ValueChanged
        Label_Temp.Text = TrackBar_ATemp.Value
        GlobTxtChanged = True
    End Sub
    Private Sub TrackBar_Zufall_Scroll(sender As Object, e As EventArgs) _
        Handles TrackBar_Zufall.Scroll

    End Sub
    Private Sub TrackBar_ATemp_Scroll(sender As Object, e As EventArgs) _
        Handles TrackBar_ATemp.Scroll

    End Sub
    Private Sub TrackBar_Clouds_Scroll(sender As Object, e As EventArgs) _
        Handles TrackBar_Clouds.Scroll

    End Sub
    Private Sub TrackBar_Rain_Scroll(sender As Object, e As EventArgs) _
        Handles TrackBar_Rain.Scroll

    End Sub
    Private Sub Chb_VorzAbbruch_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Chb_VorzAbbruch.CheckedChanged
        GlobTxtChanged = True
    End Sub
    Private Sub Button2_Click_2(sender As Object, e As EventArgs) _
        Handles Button2.Click
        ' The batch start is refused outright for the "Standard" licence value.
        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
        Else
            ' If either flag is already set, the click does nothing and shows no message. Setting
            ' GlobServerAutostartIsRunning here makes the other start, stop and autostart handlers
            ' wait until the loop ends.
            If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then
                GlobServerAutostartIsRunning = True
                For i = 0 To ListBox1.Items.Count - 1
                    If ListBox1.GetSelected(i) Then
                        Dim Statuslast As String = ListBox1.Items(i).ToString
                        ' Only entries that pass IsSettingTrue are loaded and started. Each one
                        ' goes through DKlickListbox first, so ServerStart works with that
                        ' setting's globals.
                        If IsSettingTrue(Statuslast) = True Then
                            DKlickListbox(Statuslast)
                            ServerStart()
                        End If
                        ' The pause runs after every selected entry, including ones that failed
                        ' IsSettingTrue, so two selected entries always take at least two wait
                        ' periods.
                        Thread.Sleep(GlobWaitTimeServerStart)
                    End If
                Next
                ListBox1.ClearSelected()
                GlobServerAutostartIsRunning = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads a named setting into the form and the globals. The text boxes and check boxes are
    ''' filled from GlobLastEListe, GlobBoPListe and the active flags only after SettingLoad,
    ''' EventRulesLoad and IniServRenameRead have run. The lists are then applied to that setting.
    ''' </summary>
    Private Sub DKlickListbox(LBSettingName As String)
        If IsSettingTrue(LBSettingName) = True Then
            txt_settings.Text = LBSettingName
            GlobSettingName = LBSettingName
            SettingLoad(LBSettingName)
            EventRulesLoad(LBSettingName)
            IniServRenameRead(LBSettingName)
            txt_Eingangsliste.Text = GlobLastEListe
            txt_BoPListe.Text = GlobBoPListe
            Chb_BoPAktiv.Checked = GlobLastBoPListeAktiv
            Chb_EListeaktiv.Checked = GlobLastEListeAktiv
            TrackImageLoad(_gTrackWeatherName)
            ChoiceServerSave()
            ElisteAnwenden(GlobSettingName, GlobLastEListe, GlobLastEListeAktiv)
            BopAnwenden(GlobSettingName, GlobBoPListe, GlobLastBoPListeAktiv)
            Refresh()
            ' Cleared last, after the controls are filled, so the freshly loaded state counts as
            ' unedited.
            GlobTxtChanged = False
        End If
    End Sub
    Private Sub Cmd_start_Click(sender As Object, e As EventArgs) _
        Handles cmd_start.Click
        ' CheckTextboxControl reports empty required fields through GlobTxtFail. The flag is reset
        ' before leaving; otherwise the next click would also be refused.
        CheckTextboxControl(Me, "save")
        If GlobTxtFail = True Then
            MessageBox.Show(My.Resources.Resources_Lang.fieldsfill, "ACC-ServerManager")
            GlobTxtFail = False
            Exit Sub
        End If
        DoToAllControls(Me, "save")
        ' Polls every 200 ms, logging each wait, until no batch start or stop-all is running. It
        ' then starts once and leaves.
        Do
            If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then
                ServerStart()
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "Exit While - Start Server ")
                Exit Sub
            Else
                Thread.Sleep(200)
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While - Start Server geblockt ")
            End If
        Loop
    End Sub
    Private Sub cmd_stopp_Click(sender As Object, e As EventArgs) _
        Handles cmd_stopp.Click
        ' PID and name are copied before the loop because GlobServerPId is set to 0 below, while
        ' Status_ServerRunDelete still needs the old values.
        Dim myRunServerPId As String = GlobServerPId
        Dim myRunServerName As String = GlobServerName
        Try
            Do
                If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then
                    ' GetProcessById throws when no process has that id, and Integer.Parse throws
                    ' on non-numeric text. Either exception jumps to the Catch, which skips the
                    ' status cleanup below.
                    Using proc = Process.GetProcessById(Integer.Parse(myRunServerPId))
                        ' Only a process named accServer is killed, so a PID reused by another
                        ' program is left alone. WaitForExit blocks until it has ended.
                        If proc.ProcessName = "accServer" Then
                            proc.Kill()
                            proc.WaitForExit()
                        End If
                    End Using
                    GlobServerPId = 0
                    ChoiceServerSave()
                    Status_ServerRunDelete(CInt(myRunServerPId), myRunServerName)
                    RunServerSave()
                    Log_AccServer("Server Sopp - " & DateTime.Now.ToString("dd.MM.yyy HH:mm:ss") & " - Server " & myRunServerName)
                    Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "Exit While - Stopp Server ")
                    Exit Do
                Else
                    Thread.Sleep(200)
                    Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While - Stopp Server geblockt ")
                End If
            Loop
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " cmd_stopp_Click " & "Form_Server ", "ACC-ServerManager")
        End Try
    End Sub
    ''' <summary>
    ''' Refuses to start while the events grid fails DataGridZeroCellCheck or while events are being
    ''' edited. Otherwise it saves the choice, applies the entry and BoP lists, starts the setting
    ''' named by GlobServerName and reports the result in the main form's status label.
    ''' </summary>
    Private Sub ServerStart()
        If DataGridZeroCellCheck(Grid_Events) = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            ' Switches the grid into edit mode and sets GlobEventChange, so later starts stop at
            ' the next check while that flag stays True.
            GlobEventChange = True
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Cmd_EventOK.Enabled = True
            Cmd_EventEdit.Enabled = False
            Cmd_EventEdit.BackColor = Color.Transparent
            Cmd_EventOK.BackColor = Color.LightGreen
            Exit Sub
        End If
        If GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventseditetnoserverstart, "ACC ServerManager")
            Exit Sub
        End If
        ChoiceServerSave()
        ElisteAnwenden(GlobSettingName, GlobLastEListe, GlobLastEListeAktiv)
        BopAnwenden(GlobSettingName, GlobBoPListe, GlobLastBoPListeAktiv)
        If SettingServerStart(GlobServerName) = True Then
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartok
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartcancel
        End If
        ' Runs whether the start succeeded or was cancelled.
        RunServerSave()
    End Sub
    Private Sub Cmb_SettingAutostart_Click(sender As Object, e As EventArgs) _
        Handles Cmb_SettingAutostart.Click
        ' Waits only on GlobServerAutostartIsRunning, not on the stop-all flag.
        Do
            If GlobServerAutostartIsRunning = False Then
                Dim AccSettingPfad As String = GlobSettingPfad
                Dim AccAutostartSettingPfad As String = GlobAutostartSettingPfad
                If GlobLizenzVersion = "Standard" Then
                    MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
                    Exit Sub
                Else
                    For i = 0 To ListBox1.Items.Count - 1
                        If ListBox1.GetSelected(i) Then
                            Dim Statuslast As String = ListBox1.Items(i).ToString
                            ' Duplicates are skipped: an entry already in the autostart set is
                            ' neither listed again nor stored.
                            If AutoStartEintragVorhanden(Statuslast) = False Then
                                ListBox4.Items.Add(Statuslast)
                                AutoStartServerAdd(Statuslast)
                                ' The list is saved after each added entry; AutostartServerSave
                                ' below runs once for the whole click.
                                saveListAutostart()
                            End If
                        End If
                    Next
                    AutostartServerSave()
                    ListBox1.ClearSelected()
                    Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While Exit ServerAdd ")
                    Exit Sub
                End If
            Else
                Thread.Sleep(200)
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While ServerAdd geblockt ")
            End If
        Loop
    End Sub
    Private Sub Cmb_SettingDelAutostart_Click(sender As Object, e As EventArgs) _
        Handles Cmb_SettingDelAutostart.Click
        Do
            If GlobServerAutostartIsRunning = False Then
                If Not ListBox4.SelectedIndex = -1 Then
                    ' Entries are first removed from the autostart store by text, then from
                    ' ListBox4 by index.
                    For Each item In ListBox4.SelectedItems
                        AutoStartServerDelete(item.ToString)
                    Next
                    ' Goes from the highest selected index down, so each removal leaves the lower
                    ' indices still pointing at the right items. For example, with selections 1
                    ' and 3, removing 3 first keeps 1 valid.
                    For i As Integer = ListBox4.SelectedIndices.Count - 1 To 0 Step -1
                        ListBox4.Items.RemoveAt(ListBox4.SelectedIndices(i))
                    Next
                Else
                    MessageBox.Show(My.Resources.Resources_Lang.listselection, "ACC-ServerManager")
                End If
                ' Runs even when nothing was selected and only the message was shown.
                AutostartServerSave()

                ListBox4.ClearSelected()
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While Exit ServerDel ")
                Exit Sub
            Else
                Thread.Sleep(200)
                Log_AccSM(DateTime.Now.ToString("dd.MM.yyy HH:mm:ss ") + "While ServerDel geblockt ")
            End If
        Loop
    End Sub
    Private Sub Chb_AStartServer_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Chb_AStartServer.CheckedChanged
        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            ' Under the "Standard" licence the box is forced back to unchecked and the ini value
            ' is not written.
            Chb_AStartServer.Checked = False
        Else
            If Chb_AStartServer.Checked = True Then
                GlobServAutostart = True
            Else
                GlobServAutostart = False
            End If
            IniSaveServerAutostart()
        End If
    End Sub
    Private Sub Chb_AStartKeepAlive_CheckedChanged(sender As Object, e As EventArgs) _
        Handles Chb_AStartKeepAlive.CheckedChanged
        If GlobLizenzVersion = "Standard" Then
            MessageBox.Show(My.Resources.Resources_Lang.lizenzprotext, "ACC-ServerManager")
            Chb_AStartKeepAlive.Checked = False
        Else
            If Chb_AStartKeepAlive.Checked = True Then
                GlobServAutostartKeepAlive = True
                ' Keep-alive is driven by the main form's TimerAStartServer, so the timer's
                ' running state follows the checkbox.
                Frm_Main.TimerAStartServer.Enabled = True
            Else
                GlobServAutostartKeepAlive = False
                Frm_Main.TimerAStartServer.Enabled = False
            End If
            IniSaveServerAutostartKeepAlive()
        End If
    End Sub
    Private Sub ListBox1_KeyUp(sender As Object, e As KeyEventArgs) _
        Handles ListBox1.KeyUp
        Dim myItem As String
        ' Enter loads the selected setting the same way DKlickListbox does for a batch start.
        If e.KeyValue = Keys.Enter Then
            If ListBox1.SelectedItem() IsNot Nothing Then
                myItem = ListBox1.SelectedItem.ToString
                DKlickListbox(myItem)
            End If
        End If
    End Sub
    Private Sub txt_settings_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txt_settings.KeyPress
        Dim ch As Integer = Asc(e.KeyChar)
        ' Keeps only ASCII letters (65–90, 97–122), digits (48–57), underscore (95), hyphen (45)
        ' and space (32), plus Delete (127), Backspace (8), Ctrl+V (22) and Ctrl+C (3). Any other
        ' key is swallowed by setting Handled.
        If (((ch < 48 OrElse ch > 57) AndAlso (ch < 65 OrElse ch > 90)) AndAlso
            (ch <> 95 AndAlso (ch < 97 OrElse ch > 122)) _
            AndAlso ch <> 95 AndAlso ch <> 127 AndAlso ch <> 45 AndAlso
            ch <> 32 AndAlso
            ch <> 22 AndAlso ch <> 8 AndAlso ch <> 3) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Polls whether the process with GlobServerPId still exists and switches the buttons so that
    ''' only one of start and stop is enabled, with stop red and start green.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) _
        Handles Timer1.Tick
        Try
            Dim MyRunServerPId As Integer = GlobServerPId
            Dim myRunServerName As String = GlobServerName
            Dim serverRunning As Boolean = RunningAccServerExist(MyRunServerPId)
            If serverRunning = True Then
                cmd_stopp.Enabled = True
                cmd_stopp.BackColor = Color.FromArgb(255, 128, 128)
                cmd_start.Enabled = False
                cmd_start.BackColor = SystemColors.Control
            ElseIf serverRunning = False Then
                cmd_stopp.Enabled = False
                cmd_stopp.BackColor = SystemColors.Control
                cmd_start.Enabled = True
                cmd_start.BackColor = Color.FromArgb(179, 210, 182)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " Timer1_Tick ", "ACC-ServerManager")
        End Try
    End Sub
    Private Sub cmd_BasisPack_Click(sender As Object, e As EventArgs) _
        Handles cmd_BasisPack.Click
        ' Each Basis_ call is followed by a single DirlistServer at the end, here and in the other
        ' pack buttons.
        Basis_Monza()
        Basis_Zolder()
        Basis_BrandsHatch()
        Basis_Silverstone()
        Basis_PaulRicard()
        Basis_Misano()
        Basis_Spa()
        Basis_Nuerburgring()
        Basis_Barcelona()
        Basis_Hungaroring()
        Basis_Zandvoort()
        DirlistServer()
    End Sub
    Private Sub cmb_IgtPack_Click(sender As Object, e As EventArgs) _
        Handles cmb_IgtPack.Click
        Basis_Kyalami()
        Basis_MountPanorama()
        Basis_Suzuka()
        Basis_LagunaSeca()
        DirlistServer()
    End Sub
    Private Sub cmb_WCGTPack_Click(sender As Object, e As EventArgs) _
        Handles cmb_WCGTPack.Click
        Basis_Imola()
        DirlistServer()
    End Sub
    Private Sub cmb_BRGTPack_Click(sender As Object, e As EventArgs) _
        Handles cmb_BRGTPack.Click
        Basis_OultonPark()
        Basis_Donington()
        Basis_Snetterton()
        DirlistServer()
    End Sub
    Private Sub cmb_Grundsetting_Click(sender As Object, e As EventArgs) _
        Handles cmb_Grundsetting.Click
        ' Writes the base template and saves the rename entry under the current GlobSettingName
        ' before the directory listing and the confirmation.
        Grundeinst()
        IniServRenameSave(GlobSettingName)
        DirlistServer()
        MessageBox.Show(My.Resources.Resources_Lang.msgServerTemplate, "ACC-ServerManager")

    End Sub
    Private Sub txt_tcp_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txt_tcp.KeyPress
        Dim ch As Integer = Asc(e.KeyChar)
        ' Port fields accept digits only, plus Delete, Ctrl+V, Backspace and Ctrl+C.
        If (ch < 48 OrElse ch > 57) _
            AndAlso ch <> 127 AndAlso ch <> 22 AndAlso ch <> 8 AndAlso ch <> 3 Then e.Handled = True
    End Sub
    Private Sub txt_udp_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txt_udp.KeyPress
        Dim ch As Integer = Asc(e.KeyChar)
        If (ch < 48 OrElse ch > 57) _
            AndAlso ch <> 127 AndAlso ch <> 22 AndAlso ch <> 8 AndAlso ch <> 3 Then e.Handled = True
    End Sub
    Private Sub cmb_AmericaPack_Click(sender As Object, e As EventArgs) _
        Handles cmb_AmericaPack.Click
        Basis_Cota()
        Basis_Indianapolis()
        Basis_WatkinsGlen()
        DirlistServer()
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) _
        Handles Timer2.Tick
    End Sub
    Private Sub cmb_GTWCP_Click(sender As Object, e As EventArgs) _
        Handles cmb_GTWCP.Click
        Basis_Valencia()
        DirlistServer()
    End Sub
    '################################################################################################
    Private Sub InitWetteranzeige()
        Dim tagList As String()
        Dim aktuelleSprache As CultureInfo = Thread.CurrentThread.CurrentUICulture
        ' Compares the full culture name, so only the neutral names "de" and "en" match. A
        ' specific culture such as "de-DE" falls through to the English list.
        If aktuelleSprache.Name = "de" Then
            tagList = New [String]() _
                {"Aktueller Tag", "Tag +1", "Tag +2", "Tag +3", "Tag +4", "Tag +5", "Tag +6", "Tag +7"}
        ElseIf aktuelleSprache.Name = "en" Then
            tagList = New [String]() _
                {"Current day", "Day +1", "Day +2", "Day +3", "Day +4", "Day +5", "Day +6", "Day +7"}
        Else
            Console.WriteLine("Die aktuelle Spracheinstellung ist unbekannt oder wird nicht unterstützt.")
            tagList = New [String]() _
                {"Current day", "Day +1", "Day +2", "Day +3", "Day +4", "Day +5", "Day +6", "Day +7"}
        End If
        ' Eight entries, indices 0 to 7. ViewWeatherOMACurrent uses the index as a day offset of
        ' 24 hourly rows each.
        combTag.Items.AddRange(tagList)
        combTag.SelectedIndex = 0
        Dim zeitenList As [String]() = New [String]() _
            {
                "00:00", "01:00", "02:00", "03:00", "04:00", "05:00", "06:00", "07:00", "08:00", "09:00", "10:00",
                "11:00", "12:00", "13:00", "14:00", "15:00", "16:00", "17:00", "18:00", "19:00", "20:00",
                "21:00", "22:00", "23:00"
            }
        combTime.Items.AddRange(zeitenList)
        ' Index 15 preselects "15:00".
        combTime.SelectedIndex = 15
        Dim raceLenghtList As [String]() = New [String]() _
            {
                "1 h", "2 h", "3 h", "4 h", "5 h", "6 h", "7 h", "8 h", "9 h", "10 h", "11 h", "12 h",
                "13 h", "14 h", "15 h", "16 h", "17 h", "18 h", "19 h", "20 h", "21 h", "22 h", "23 h",
                "24 h"
            }
        combRaceTime.Items.AddRange(raceLenghtList)
        ' Index 0 is "1 h"; ViewWeatherOMACurrent adds 1 to the index to get hours.
        combRaceTime.SelectedIndex = 0
        ' The weather track combo is filled in WaccTracks order, so its SelectedIndex doubles as
        ' the WaccTracks index and as the track id used in file names.
        For Each Track In WaccTracks
            CombTracksWeather.Items.Add(Track.Track)
        Next

        ' Assumes comb_track has a selection. With -1, the WaccTracks lookup throws, and unlike
        ' WeatherModulRefresh there is no Try here.
        _gTrackWeatherID = comb_track.SelectedIndex
        CombTracksWeather.SelectedIndex = _gTrackWeatherID
        _gTrackWeatherName = WaccTracks(CInt(_gTrackWeatherID)).Track
        viewTrack.Text = _gTrackWeatherName
        ' The API choice defaults to "OMA", so Wetteranzeige takes the OMA display path unless it
        ' is changed.
        _gWeatherApiChoice = "OMA"
        WeatherModulRefresh()
    End Sub
    ''' <summary>
    ''' Resyncs the weather track with comb_track, reloads the track image and resets the weather
    ''' display. Any failure is only written to the console.
    ''' </summary>
    Public Sub WeatherModulRefresh()
        Try
            _gTrackWeatherID = comb_track.SelectedIndex
            CombTracksWeather.SelectedIndex = _gTrackWeatherID
            _gTrackWeatherName = WaccTracks(CInt(_gTrackWeatherID)).Track
            viewTrack.Text = _gTrackWeatherName
            TrackImageLoad(_gTrackWeatherName)
            wetterReset()

        Catch ex As Exception
            Console.WriteLine("Error in WeatherModulRefresh")
        End Try
    End Sub
    Private Sub cmbWetterAbruf_Click(sender As Object, e As EventArgs) Handles cmbWetterAbruf.Click
        ' A download needs a selected weather track; no default is used.
        If CombTracksWeather.SelectedIndex = -1 Then
            MessageBox.Show(My.Resources.Resources_Lang.choiseracetrack)
        Else
            Dim accTrackId As Integer = CombTracksWeather.SelectedIndex
            ' The file name carries the track id, e.g. id 3 gives
            ' GlobPfad\WetterDaten\weatherdata_OMA_download_3.json. Wetteranzeige later saves the
            ' downloaded data to this path.
            _gWeatherPathOMA = String.Format("{0}\WetterDaten\weatherdata_OMA_download_{1}.json", GlobPfad, accTrackId)
            Console.WriteLine(
                WaccTracks(accTrackId).Track & "  " & WaccTracks(accTrackId).TLon & "  " & WaccTracks(accTrackId).TLat)
            ' Every URL, path, key and choice is copied into cWCall before each call, so changes
            ' to the globals take effect on the next request.
            cWCall.WeatherPathOMA = _gWeatherPathOMA
            cWCall.WeatherPathOWC = _gWeatherPathOWC
            cWCall.WeatherPathOWf = _gWeatherPathOWf
            cWCall.HeaderFilePath = _gheaderFilePath
            cWCall.WApiUrlVariabeln = _gOWApiUrlVariabeln
            cWCall.OMApiUrlForecast = _gOMApiUrlForecast
            cWCall.OWApiUrlCurrent = _gOWApiUrlCurrent
            cWCall.OWApiUrlForecast = _gOWApiUrlForecast
            cWCall.OMApiUrlCommersial = _gOMAPIComercialURL
            cWCall.WApiKey = GlobOpenWeatherApiKey
            cWCall.WApiPrivat = GlobLiveWetterPrivat
            cWCall.AccTrackID = accTrackId
            cWCall.APIChoice = _gWeatherApiChoice
            cWCall.MeldungOW = _gMeldung
            cWCall.accTrackList = WaccTracks
            cWCall.wetterCall()
        End If
    End Sub
    Private Sub cmbDatenAbruf_Click(sender As Object, e As EventArgs) Handles cmbDatenAbruf.Click
        ' Builds the same per-track path as cmbWetterAbruf_Click, so LoadWeahterData works with
        ' that track's last saved download. There is no check for an empty selection.
        Dim accTrackId As Integer = CombTracksWeather.SelectedIndex
        _gWeatherPathOMA = String.Format("{0}\WetterDaten\weatherdata_OMA_download_{1}.json", GlobPfad, accTrackId)
        LoadWeahterData()
    End Sub
    Private Sub cmbKarte_Click(sender As Object, e As EventArgs) Handles cmbKarte.Click
        Dim accTrackId As Integer = CombTracksWeather.SelectedIndex
        Dim accTrackName As String = WaccTracks(accTrackId).Track
        ' Invariant culture keeps a dot as the decimal separator (50.4, not 50,4 under German
        ' settings), as the query string needs.
        Dim tLat As String = WaccTracks(accTrackId).TLat.ToString(CultureInfo.InvariantCulture)
        Dim tLon As String = WaccTracks(accTrackId).TLon.ToString(CultureInfo.InvariantCulture)
        Process.Start(String.Format("http://www.openstreetmap.org/?lat={0}&lon={1}&zoom=14&layers=M", tLat, tLon))
    End Sub
    Private Sub cmbWeathrTransit_Click_1(sender As Object, e As EventArgs) Handles cmbWeathrTransit.Click
        ' "-" in vaccRain is treated as no weather computed yet.
        If vaccRain.Text <> "-" Then
            ' Writing Value raises the ValueChanged handlers above, which update the labels and
            ' mark the setting as edited. Cloud and rain go back to the tenfold trackbar scale,
            ' e.g. 0.4 becomes 4. TrackBar throws if a value falls outside its Minimum–Maximum
            ' range.
            TrackBar_ATemp.Value = _gAccMidTempEnv
            TrackBar_Clouds.Value = _gCloudACC * 10
            TrackBar_Rain.Value = _gRainAcc * 10
            TrackBar_Zufall.Value = _gWVariation
        Else
            MessageBox.Show(My.Resources.Resources_Lang.noweatheracc, "ACCServerManager")
        End If
    End Sub
    ''' <summary>
    ''' Runs when cWCall raises evDownloadCompleted. It saves the header and weather data to their
    ''' files before choosing a view by API and by _gMeldung ("C" for current, "F" for forecast);
    ''' any other combination only saves.
    ''' </summary>
    Private Sub Wetteranzeige(jWetter As JObject) Handles cWCall.evDownloadCompleted
        SaveDataToJsonFile(_gheaderFilePath, cWCall.HeaderJob)
        SaveDataToJsonFile(_gWeatherPathOMA, cWCall.WeatherJobj)
        If _gWeatherApiChoice = "OMA" Then
            ViewWeatherOMACurrent(jWetter)
        ElseIf _gWeatherApiChoice = "OW" Then
            If _gMeldung = "C" Then
                ViewWeatherOWCurrent(jWetter)
            ElseIf _gMeldung = "F" Then
                ViewWeatherOWForecast(jWetter)
            End If
        End If
    End Sub
    Private Sub ViewWeatherOMACurrent(jWetter As JObject)
        ' Reads the day, hour and race length selections into globals before decoding, since the
        ' accMid/acc helpers below may read them.
        _gDAyIndex = combTag.SelectedIndex
        _gHourIndex = combTime.SelectedIndex
        _gRaceTime = combRaceTime.SelectedIndex + 1
        DecodeJsonWetterForecastOMA(jWetter)
        ' Rows are hourly from the start of the data. For example, day index 2 and hour index 15
        ' give row 2×24+15 = 63, and precipitation for the ACC rain value is taken from the next
        ' row, 64.
        Dim reihe As Integer = (_gDAyIndex * 24) + _gHourIndex
        Dim reihePrecipitation As Integer = reihe + 1
        _gAccMidTempEnv = accMidTemp()
        _gRainAcc = accRain(_gowmPrecipitation(reihePrecipitation))
        accWetterKLasse()
        accVariation()
        Dim timeVar As DateTime = UnixTimeStampToDateTime(_gowmTime(reihe))
        Dim clouds As String
        ' Looks for the WMO code of that row in lWOMCodes; a later match overwrites an earlier
        ' one.
        For Each Wetter In lWOMCodes
            If Wetter.Code = _gowmWMO(reihe) Then
                clouds = String.Format("{0}-{1}", Wetter.Code, Wetter.Description)
            End If
        Next
        txtDateTime.Text = timeVar
        viewTrack.Text = _gTrackWeatherName
        viewTemp.Text = String.Format("{0} °C", _gowmTemp2m(reihe))
        lviewHumity.Text = String.Format("{0} %", _gowmRelHumidity(reihe))
        viewPressure.Text = String.Format("{0} hPa", _gowmPressure(reihe))
        viewWolken.Text = String.Format("{0} %", _gowmClouds(reihe))
        viewRainProbability.Text = String.Format("{0} %", _gowmRainProbability(reihe))
        viewNiederGesamt.Text = String.Format("{0} mm", _gowmPrecipitation(reihe))
        viewRain.Text = String.Format("{0} mm", _gowmRain(reihe))
        viewShower.Text = String.Format("{0} mm", _gowmShowers(reihe))
        vaccTemp.Text = String.Format("{0} °C", Math.Round(_gAccMidTempEnv))
        vaccRain.Text = String.Format("{0} %", _gRainAcc)
        vaccClouds.Text = String.Format("{0} %", _gCloudACC)
        vaccVariation.Text = _gWVariation
        Dim sWetterdescription As String
        ' A positive weather class picks the wet description from class and variation; otherwise
        ' the dry description is built from _gWRainWahr and variation.
        If _gWetterKlasse > 0 Then
            sWetterdescription = AccWetterWetDesciption(_gWetterKlasse, _gWVariation)
        Else
            sWetterdescription = AccWetterDryDesciption(_gWRainWahr, _gWVariation)
        End If
        vaccKlasse.Text = sWetterdescription
    End Sub
    '################################################################################################
End Class
End Namespace
