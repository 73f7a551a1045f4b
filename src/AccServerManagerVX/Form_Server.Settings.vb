' Drives the server settings window: the constructor picks the UI language, the load handler fills
' the controls from the shared Glob variables, the ini loaders and the tracks table, and the
' closing handler offers to save. Two shared flags steer the buttons. GlobTxtChanged is set by the
' change handlers, cleared once loading ends, and checked on closing. GlobEventChange is set by
' the event edit button, cleared by OK, and blocks saving and FTP start while the event table is
' open for editing. Saving and FTP start run a chain of checks, then ChoiceServerSave copies the
' controls into the Glob variables that the later writers take as arguments.
Imports FluentFTP
Imports Ionic.Zip

Imports System.Globalization
Imports System.Threading
Imports System.ComponentModel

Namespace AccServerManagerVX
Partial Public Class Form_Server
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so Handles clauses in this class can receive its events; the instance
    ''' is created together with the form.
    ''' </summary>
    Private WithEvents cWCall As New callwetter.cWettercall()

    ''' <summary>
    ''' The UI culture must be set before InitializeComponent, because the designer code reads
    ''' localized resources through the current UI culture while it builds the controls. Any other
    ''' value of GlobLanguage leaves the thread's culture unchanged.
    ''' </summary>
    Sub New()
        Select Case GlobLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        End Select
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

    ''' <summary>
    ''' Order matters here: the tracks table is filled before FillTrack filters it, and every
    ''' control is filled before GlobTxtChanged is cleared near the end.
    ''' </summary>
    Private Sub Form_Server_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Owner drawing hands the painting of every tab to the DrawItem handlers below, which are
        ' attached a few lines further down.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        TabControl2.DrawMode = TabDrawMode.OwnerDrawFixed

        ' Padding of 15 pixels across and 4 down enlarges each tab rectangle, giving the centred
        ' text room inside the painted area.
        TabControl1.Padding = New Point(15, 4)
        TabControl2.Padding = New Point(15, 4)

        AddHandler TabControl1.DrawItem, AddressOf TabControl1_DrawItem
        AddHandler TabControl2.DrawItem, AddressOf TabControl2_DrawItem

        ' The tracks must be loaded before FillTrack sets a filter and the first track is
        ' selected.
        ACCTracksTA.Fill(DSet_Event.ACCTracks)

        ' Restores the last entry list name and its active flag. Setting Checked raises the change
        ' handler, which is one reason the dirty flag is reset at the end.
        txt_Eingangsliste.Text = GlobLastEListe
        Chb_EListeaktiv.Checked = GlobLastEListeAktiv

        AutoStartServerList() ' Werte eintragen

        'begin_gridcombo
        Dim Art As DataGridViewComboBoxColumn
        ' The combo columns get their choices in code, so the texts follow the UI culture set in
        ' the constructor. A cell value that matches none of these strings cannot be shown by the
        ' combo column.
        Art = Grid_Events.Columns(0)
        Art.Items.Add(My.Resources.Resources_Lang.practice)
        Art.Items.Add(My.Resources.Resources_Lang.qualifying)
        Art.Items.Add(My.Resources.Resources_Lang.race)

        Art = Grid_Events.Columns(1)
        Art.Items.Add(My.Resources.Resources_Lang.friday)
        Art.Items.Add(My.Resources.Resources_Lang.saturday)
        Art.Items.Add(My.Resources.Resources_Lang.sunday)
        'end_gridcombo

        ' The designer stores every event column as read-only; only the grid's own flag, which
        ' "Bearbeiten" clears, is meant to lock them.
        For Each Spalte As DataGridViewColumn In Grid_Events.Columns
            Spalte.ReadOnly = False
        Next
        ' The WithEvents table is assigned only here, so the RowChanging and RowChanged handlers
        ' start guarding the new row only after loading.
        TabelleEvent = DSet_Event.DataEvent

        GlobServerPId = 0

        ' The tooltips follow the global setting; the weather group below is usable only when live
        ' weather is on.
        If GlobToolTipSet = True Then
            ToolTip_Server.Active = True
        Else
            ToolTip_Server.Active = False
        End If

        If GlobLiveWetterAktiv = False Then
            Gruppe_Wetter.Enabled = False
        Else
            Gruppe_Wetter.Enabled = True
        End If

        FillTrack()
        ' Needs at least one track left after the filter; on an empty list, index 0 is out of
        ' range.
        comb_track.SelectedIndex = 0

        IniLoadFTPUpload()          '  Server name  Config_Init
        IniLoadFTPDownload()

        ' The FTP upload and download settings are loaded before the general FTP settings.
        iniLoadFTP()   ' FTP Einstelungen laden

        Txt_FtpInfo.Text = My.Resources.Resources_Lang.ftpinfo

        ' Die Autostart Daten laden
        IniReadServerAutostart()

        ' Mirrors the autostart flags that IniReadServerAutostart has just read.
        If GlobServAutostart = True Then
            Chb_AStartServer.Checked = True
        Else
            Chb_AStartServer.Checked = False
        End If

        If GlobServAutostartKeepAlive = True Then
            Chb_AStartKeepAlive.Checked = True
        Else
            Chb_AStartKeepAlive.Checked = False
        End If

        ' Ftpbutton
        If GlobUseFTP = True Then
            Cmd_FtpStart.Enabled = True
            Cmd_FtpStart.BackColor = Color.FromArgb(158, 186, 224)
            GroupBox9.Enabled = True
            GroupBox10.Enabled = True
            GroupBox27.Enabled = True
        Else
            Cmd_FtpStart.Enabled = False
            Cmd_FtpStart.BackColor = Color.Transparent
            GroupBox9.Enabled = False
            GroupBox10.Enabled = False
            GroupBox27.Enabled = False
        End If

        Dim Testname As String = GlobSettingName

        DirlistServer() ' Serverliste erstellen
        Filelist()  ' Welche Dateien sind vorhanden

        DirListBopListNew(ListBox3)

        Me.Update()
        ' Filling the controls above raises their Changed handlers, and selecting the first track
        ' raises TextChanged. Without this reset, the form would count as modified before the user
        ' touches it.
        GlobTxtChanged = False


        InitWetteranzeige()

    End Sub

    ''' <summary>
    ''' CheckTextboxControl and DoToAllControls run on every close. The question appears only when
    ''' GlobTxtChanged is set. On Yes with a failed save, the close is cancelled. On No, the method
    ''' returns before the flag is cleared, so GlobTxtChanged stays True.
    ''' </summary>
    Private Sub Form_Server_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing

        Check.CheckTextboxControl(Me, "save")    ' prüfen ob irgentwo in den drei Spalten leer ist
        Check.DoToAllControls(Me, "save")   ' alle neue Werte speichern  ersetz die letzte Save funktion

        If GlobTxtChanged = True Then
            Dim result As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.settingchangedcloseapp, "ACC-ServerManager", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then

                If SaveSettings() = True Then
                    Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsaveok
                Else
                    Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsacanceled
                    e.Cancel = True ' Formularabschluss stoppen 
                    Exit Sub
                End If

            Else

                Exit Sub
            End If
        End If

        GlobTxtChanged = False

    End Sub

    ''' <summary>
    ''' Paints one tab per call, for the tab at e.Index. Index 0 gets WhiteSmoke, 1 gets Linen, and
    ''' any other index falls back to WhiteSmoke. The selected tab gets a 1 pixel blue line on the
    ''' last row of its rectangle. For a tab with Left 2, Bottom 24 and Width 80, that line spans x
    ''' 2 to 81 at y 23.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        Dim tc As TabControl = DirectCast(sender, TabControl)
        Dim page As TabPage = tc.TabPages(e.Index)
        Dim r As Rectangle = tc.GetTabRect(e.Index)
        Dim sf As New StringFormat() With {
            .Alignment = StringAlignment.Center,
            .LineAlignment = StringAlignment.Center
        }
        Dim backColor As Color
        Dim charColor As Color = Color.Black


        Select Case e.Index

            Case 0
                backColor = Color.WhiteSmoke

            Case 1
                backColor = Color.Linen

            Case Else
                backColor = Color.WhiteSmoke

        End Select

        ' Each brush sits in a Using block so its GDI handle is released after every paint.
        Using br As New SolidBrush(backColor)
            e.Graphics.FillRectangle(br, r)
        End Using

        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            Using br As New SolidBrush(Color.Blue)
                e.Graphics.FillRectangle(br, r.Left, r.Bottom - 1, r.Width, 1)
            End Using
        End If

        Using br As New SolidBrush(charColor)
            ' The text is drawn last, so it sits on top of the background and the selection line,
            ' centred both ways by sf.
            e.Graphics.DrawString(page.Text, page.Font, br, r, sf)
        End Using


    End Sub

    ' https://stackoverflow.com/questions/3229834/change-the-color-of-the-selected-tab-of-a-tabcontrol-and-make-it-a-dropdown-list
    Private Sub TabControl2_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        Dim tc As TabControl = DirectCast(sender, TabControl)
        Dim page As TabPage = tc.TabPages(e.Index)
        Dim r As Rectangle = tc.GetTabRect(e.Index)
        Dim sf As New StringFormat() With {
            .Alignment = StringAlignment.Center,
            .LineAlignment = StringAlignment.Center
        }
        Dim backColor As Color
        Dim charColor As Color = Color.Black


        Select Case e.Index

            Case 0
                backColor = Color.WhiteSmoke

            Case 1
                backColor = Color.Linen

            Case 2
                backColor = Color.Lavender
            Case Else
                backColor = Color.WhiteSmoke

        End Select

        Using br As New SolidBrush(backColor)
            e.Graphics.FillRectangle(br, r)
        End Using

        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            Using br As New SolidBrush(Color.Blue)
                e.Graphics.FillRectangle(br, r.Left, r.Bottom - 1, r.Width, 1)
            End Using
        End If

        Using br As New SolidBrush(charColor)
            e.Graphics.DrawString(page.Text, page.Font, br, r, sf)
        End Using


    End Sub

    ' Bei der Listboxauswahl Server bearbeiten Aufruf Daten zum Server laden
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, and then SelectedItem is
        ' Nothing, so nothing is loaded.
        If ListBox1.SelectedItem IsNot Nothing Then
            Dim dKlick As String = ListBox1.SelectedItem.ToString
            DKlickListbox(dKlick)
        End If
    End Sub

    ' Verlassen button Form ackservermanager
    Private Sub Cmd_beenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub Cmd_setdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_setdel.Click

        ' Deleting needs a selected server and a Yes answer. The server list is rebuilt after
        ' every confirmed attempt, whether DeleteSetting succeeded or not.
        If ListBox1.SelectedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
        Else
            Dim result As DialogResult
            result = MessageBox.Show(My.Resources.Resources_Lang.deleteservers, "ACC-ServerManager", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then

                If DeleteSetting() = True Then
                    Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingdeleteok
                Else
                    Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingdeletecanceled
                End If

                DirlistServer() ' Serverliste erstellen
            End If
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: settings name, lobby name, track, empty event cells, then
    ''' open event editing. The first check that fails shows its message and ends the method, so
    ''' nothing is saved.
    ''' </summary>
    Private Sub Cmd_setsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_setsave.Click

        'Abfragen ob alles richtig ist !!!!

        Dim zf As Integer
        ' The current list position is taken before saving and set back afterwards. When nothing
        ' was selected, -1 is restored.
        zf = ListBox1.SelectedIndex

        If txt_settings.Text = "" Or txt_settings.Text = Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.accserver_no_setting, "ACC-SeverManager")
            Exit Sub
        End If
        If txt_servername.Text = "" Or txt_servername.Text = Nothing Then
            MessageBox.Show(My.Resources.Resources_Lang.accserver_no_lobbyname, "ACC-SeverManager")
            Exit Sub
        End If
        If comb_track.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiseracetrack, "ACC-SeverManager")
            Exit Sub
        End If
        ' On empty cells, the grid is opened again for input. The edit buttons and GlobEventChange
        ' are left as they were.
        If Check.DataGridZeroCellCheck(Grid_Events) = True Then  'Alle Zellen überprüfen leere raus löschen

            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "ACC-ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If

        ' While the event table is in edit mode, only OK can end it, so saving is refused until
        ' then.
        If GlobEventChange Then
            MessageBox.Show(My.Resources.Resources_Lang.eventseditetnosettingsave, "ACC-ServerManager")
            Exit Sub
        End If

        GlobSettingName = txt_settings.Text
        IniSaveFTPUpload()
        IniSaveFTPDownload()

        ' On success, the status line is only cleared. The steps after this run whether
        ' SaveSettings succeeded or not.
        If SaveSettings() = True Then
            Frm_Main.StatusLabel3.Text = ""
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsacanceled
        End If

        ' ChoiceServerSave refreshes the Glob variables from the controls before the event rules
        ' are written under GlobSettingName.
        ChoiceServerSave()
        EventRulesSave(GlobSettingName)

        ListBox1.SelectedIndex = zf

        ' The public IP warning comes after everything is already saved; it does not stop the
        ' save.
        If txt_PublicIP.Text <> "" Then

            MessageBox.Show(My.Resources.Resources_Lang.warningpublicip, "ACC-ServerManager")

        End If


    End Sub

    ''' <summary>
    ''' Validates, saves the controls, applies the lists and starts the FTP transfer, in that order.
    ''' Each failed check ends the method before anything is sent.
    ''' </summary>
    Private Sub Cmd_FtpStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_FtpStart.Click

        Check.CheckTextboxControl(Me, "save")    ' prüfen ob irgentwo in den drei Spalten leer ist


        If GlobTxtFail = True Then
            MessageBox.Show(My.Resources.Resources_Lang.fieldsfill, "ACC-ServerManager")
            ' The fail flag is reset right after the message, so the next attempt starts without
            ' it.
            GlobTxtFail = False
            Exit Sub
        End If

        Check.DoToAllControls(Me, "save") ' alle neue Werte speichern  ersetz die letzte Save funktion

        ' This puts the grid, the buttons and GlobEventChange into the same state as the edit
        ' button.
        If Check.DataGridZeroCellCheck(Grid_Events) Then
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            GlobEventChange = True
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Cmd_EventOK.Enabled = True
            Cmd_EventEdit.Enabled = False
            Cmd_EventEdit.BackColor = Color.Transparent
            Cmd_EventOK.BackColor = Color.LightGreen
            Exit Sub
        End If

        If GlobEventChange Then
            MessageBox.Show(My.Resources.Resources_Lang.eventeditetftpstartno, "ACC ServerManager")
            Exit Sub
        End If

        ' Each radio button maps to its own global. Both are written on every start, so a stale
        ' True cannot remain.
        If RB_FTPupload.Checked = True Then
            GlobFtpUploadMain = True
        Else
            GlobFtpUploadMain = False
        End If

        If RB_FTPdownload.Checked = True Then
            GlobFtpDownloadMain = True
        Else
            GlobFtpDownloadMain = False
        End If

        ' Must come before the two apply calls, because they receive GlobSettingName,
        ' GlobLastEListe, GlobBoPListe and the active flags that ChoiceServerSave has just copied
        ' from the controls.
        ChoiceServerSave() ' Server speichern

        ElisteAnwenden(GlobSettingName, GlobLastEListe, GlobLastEListeAktiv)
        BopAnwenden(GlobSettingName, GlobBoPListe, GlobLastBoPListeAktiv)
        ListBox6.Items.Clear()

        SettingFtpStart()

    End Sub

    ''' <summary>
    ''' Copies the current control values into the shared Glob variables. GlobSettingName and
    ''' GlobServerName both take the settings name text. The ports are kept as text, without
    ''' conversion. The rename ini is written last, under the new name.
    ''' </summary>
    Public Sub ChoiceServerSave()

        GlobSettingName = txt_settings.Text
        GlobServerName = txt_settings.Text
        GlobServerLobbyName = txt_servername.Text

        GlobServerTCP = txt_tcp.Text
        GlobServerUDP = txt_udp.Text

        GlobLastEListe = txt_Eingangsliste.Text
        GlobLastEListeAktiv = Chb_EListeaktiv.Checked

        GlobBoPListe = txt_BoPListe.Text
        GlobLastBoPListeAktiv = Chb_BoPAktiv.Checked

        IniServRenameSave(GlobSettingName)

    End Sub

    ''' <summary>
    ''' Like the other Changed handlers below, this only marks the settings as modified. The closing
    ''' handler reads the flag to decide whether to ask about saving.
    ''' </summary>
    Private Sub Txt_settings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_settings.TextChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Taktiv_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub chb_Qaktiv_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub chb_Raktiv_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_ServerLock_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_ServerLock.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Leaderboard_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Leaderboard.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_EListeaktiv_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_EListeaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_ServerLobby_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_ServerLobby.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub comb_track_TextChanged(sender As Object, e As EventArgs) Handles comb_track.TextChanged

        GlobTxtChanged = True

    End Sub

    Private Sub Chb_FTPUploadaktiv_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_FTPUploadaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Accs_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Accs.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Config_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Config.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Events_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Events.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Settings_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Settings.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Entry_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_Entry.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FTPDownloadaktiv_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_FTPDownloadaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    ''' <summary>
    ''' One handler covers both FTP radio buttons. Switching between them raises it twice, once for
    ''' the button that is cleared and once for the one that is set.
    ''' </summary>
    Private Sub RB_FTP_CheckedChanged(sender As Object, e As EventArgs) Handles RB_FTPupload.CheckedChanged, RB_FTPdownload.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FtpLeaderBoard_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_FtpLeaderBoard.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FtpDelLeaderboard_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_FtpDelLeaderboard.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_LANErk_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoDQ_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AutoDQ.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub ChB_TrainingBStopp_CheckedChanged(sender As Object, e As EventArgs) Handles ChB_TrainingBStopp.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_TankenRennen_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_TankenRennen.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_PflichtBStopp_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_PflichtReifenW_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_PflichtFahrerW_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub


    ''' <summary>
    ''' The handled control comes from the Handles clause, not from the method name. This one
    ''' handles RadB_FLap3, and the two FLap handlers below handle FLap1 and FLap2.
    ''' </summary>
    Private Sub RButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadB_FLap3.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RButton2_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_BoP_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_BoPAktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AssistR_CheckedChanged(sender As Object, e As EventArgs) Handles Chb_AssistR.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub ChB_ServRename_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub RadB_FLap2_CheckedChanged(sender As Object, e As EventArgs) Handles RadB_FLap1.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub RadB_FLap3_CheckedChanged(sender As Object, e As EventArgs) Handles RadB_FLap2.CheckedChanged
        GlobTxtChanged = True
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

    ''' <summary>
    ''' Handles the event edit button. It opens the grid for input, lets only OK end the edit, and
    ''' sets GlobEventChange so that saving and FTP start are refused meanwhile. Delete stays
    ''' disabled until OK succeeds.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EventEdit.Click

        Grid_Events.ReadOnly = False
        Grid_Events.AllowUserToAddRows = True

        Cmd_EventOK.Enabled = True
        Cmd_EventEdit.Enabled = False
        Cmd_EventDel.Enabled = False
        Cmd_EventOK.BackColor = Color.LightGreen

        GlobEventChange = True 'Eventstabelle wurde verändert

    End Sub

    ''' <summary>
    ''' Locks the grid first, then closes any pending new row. An untouched row is then deleted
    ''' before the empty-cell check runs, instead of being reported as empty.
    ''' </summary>
    Private Sub Cmd_EventOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EventOK.Click

        'Zwischendurch speichern wenn Eventtabelle fertig ist
        Grid_Events.ReadOnly = True
        Grid_Events.AllowUserToAddRows = False
        If NeueZeile IsNot Nothing Then NeueZeileSchliessen()

        ' On a failed check, the grid is reopened while the buttons and GlobEventChange stay in
        ' edit mode, so the user can only correct and press OK again.
        If Check.DataGridZeroCellCheck(Grid_Events) Then
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If

        If Check.EventsCheck() = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventcheckmsgbox_1 + " " + ControlChars.Lf + My.Resources.Resources_Lang.eventcheckmsgbox_2 + ControlChars.Lf + My.Resources.Resources_Lang.eventcheckmsgbox_3 + ControlChars.Lf + My.Resources.Resources_Lang.eventcheckmsgbox_4 + ControlChars.Lf + ControlChars.Lf + My.Resources.Resources_Lang.eventcheckmsgbox_5, "ACC ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If

        Cmd_EventOK.Enabled = False
        Cmd_EventEdit.Enabled = True
        Cmd_EventDel.Enabled = True
        Cmd_EventOK.BackColor = Color.Transparent
        ' This runs only after both checks pass. It restores the rule that CellEnter relaxes for
        ' the new row. Setting AllowDBNull back to False throws if any row still holds DBNull in
        ' that column.
        DSet_Event.DataEvent.EventStundeColumn.AllowDBNull = False

        GlobEventChange = False ' Eventstabelle noch wurde nicht verändert

    End Sub

    Private Sub Cmd_PasswortView_Click(sender As Object, e As EventArgs) Handles Cmd_PasswortView.Click

        ' Each of the three password boxes is flipped on its own. Boxes that start in different
        ' states therefore stay opposite to each other after every click.
        If txt_servpw.UseSystemPasswordChar = False Then
            txt_servpw.UseSystemPasswordChar = True
        Else
            If txt_servpw.UseSystemPasswordChar = True Then
                txt_servpw.UseSystemPasswordChar = False
            End If
        End If

        If txt_servadminpw.UseSystemPasswordChar = False Then
            txt_servadminpw.UseSystemPasswordChar = True
        Else
            If txt_servadminpw.UseSystemPasswordChar = True Then
                txt_servadminpw.UseSystemPasswordChar = False
            End If
        End If

        If txtZuschauerPW.UseSystemPasswordChar = False Then
            txtZuschauerPW.UseSystemPasswordChar = True
        Else
            If txtZuschauerPW.UseSystemPasswordChar = True Then
                txtZuschauerPW.UseSystemPasswordChar = False
            End If
        End If

    End Sub


    ' Mono's DataGridView ends the program when the current cell enters the new row (*): it removes *
    ' under the current cell, and its AddNew comes back into itself. So the row is added here: * is off
    ' while the row is open, and a row left untouched is deleted again when another row is entered.
    ' Mono also moves onto * when a row is added or deleted before the grid's rows follow the list, so
    ' * is off while the table changes.
    Private NeueZeile As DataRow
    ''' <summary>
    ''' Assigned in the load handler; from then on, its add and delete events drive the handlers
    ''' below.
    ''' </summary>
    Private WithEvents TabelleEvent As DataTable
    ''' <summary>
    ''' Holds the AllowUserToAddRows value saved in RowChanging, so that RowChanged can put it back.
    ''' </summary>
    Private ZeileNeuAn As Boolean

    ''' <summary>
    ''' Suppose the grid shows rows 0 to 2 and the new row sits at index 3. Entering a cell there
    ''' turns the new row off, adds a real DataRow at index 3, and moves the current cell onto it.
    ''' Entering any other row while that row is open closes it through NeueZeileSchliessen and
    ''' turns the new row back on.
    ''' </summary>
    Private Sub Grid_Events_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Grid_Events.CellEnter
        If e.RowIndex = Grid_Events.NewRowIndex Then
            Grid_Events.AllowUserToAddRows = False
            DSet_Event.DataEvent.EventStundeColumn.AllowDBNull = True ' the empty hour is refused by OK
            NeueZeile = DSet_Event.DataEvent.NewRow()
            ' Adding the row raises RowChanging and RowChanged, which save and restore
            ' AllowUserToAddRows. It was just set to False, so it stays off while the row is open.
            DSet_Event.DataEvent.Rows.Add(NeueZeile)
            Grid_Events.CurrentCell = Grid_Events(e.ColumnIndex, e.RowIndex)
        ElseIf NeueZeile IsNot Nothing AndAlso Grid_Events.Rows(e.RowIndex).DataBoundItem?.Row IsNot NeueZeile Then
            NeueZeileSchliessen()
            Grid_Events.AllowUserToAddRows = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the row if any non-autoincrement column differs from its DefaultValue, and deletes it
    ''' otherwise. A column without a default has DBNull as its DefaultValue, so an untouched field
    ''' matches. A row that only got a session type chosen is kept. A row in the Added state is
    ''' removed from the table entirely by Delete.
    ''' </summary>
    Private Sub NeueZeileSchliessen()
        Dim Zeile = NeueZeile
        ' NeueZeile is cleared first, so the Delete below, which raises RowDeleting and
        ' RowDeleted, sees no open row.
        NeueZeile = Nothing
        For Each Spalte As DataColumn In DSet_Event.DataEvent.Columns
            If Not Spalte.AutoIncrement AndAlso Not Zeile(Spalte).Equals(Spalte.DefaultValue) Then
                Zeile.EndEdit()
                Exit Sub
            End If
        Next
        Zeile.Delete()
    End Sub

    ''' <summary>
    ''' For adds and deletes only, the current AllowUserToAddRows value is saved and the new row is
    ''' switched off until the matching RowChanged or RowDeleted handler restores it.
    ''' </summary>
    Private Sub TabelleEvent_RowChanging(sender As Object, e As DataRowChangeEventArgs) Handles TabelleEvent.RowChanging, TabelleEvent.RowDeleting
        If e.Action = DataRowAction.Add Or e.Action = DataRowAction.Delete Then
            ZeileNeuAn = Grid_Events.AllowUserToAddRows
            Grid_Events.AllowUserToAddRows = False
        End If
    End Sub

    Private Sub TabelleEvent_RowChanged(sender As Object, e As DataRowChangeEventArgs) Handles TabelleEvent.RowChanged, TabelleEvent.RowDeleted
        If e.Action = DataRowAction.Add Or e.Action = DataRowAction.Delete Then Grid_Events.AllowUserToAddRows = ZeileNeuAn
    End Sub

    ' Fehlerausgleich wen in der Stabelle Falsche Daten eingegeben sind.  aufruf wen der Cursor die Zelle verlässt.
    Private Sub Grid_Events_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

    End Sub


    Private Sub Cmd_EventDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EventDel.Click

        Dim result As DialogResult
        result = MessageBox.Show(My.Resources.Resources_Lang.eventstabledelete, "ACC ServerManager", MessageBoxButtons.YesNo)
        If result = System.Windows.Forms.DialogResult.Yes Then
            ' After a Yes answer, every row is removed from the event table; a No leaves it
            ' untouched.
            Me.DSet_Event.DataEvent.Clear()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Cmd_EventPQR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EventPQR.Click
        PQR()
    End Sub

    Private Sub Cmd_EventPQQRR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_EventPQQRR.Click
        PQQRR()
    End Sub

    ''' <summary>
    ''' When both boxes are checked, a question appears. Yes sets Checked to True again, which is no
    ''' change and raises no new event, and marks the form modified. No clears the box, which raises
    ''' this handler again, but with Checked False, so no second question appears.
    ''' </summary>
    Private Sub Chb_EListeSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Chb_EListeSave.Checked = True And Chb_EListeaktiv.Checked = True Then

            Dim result = MessageBox.Show(My.Resources.Resources_Lang.eventlistedump, "ACC ServerManager", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then
                Chb_EListeSave.Checked = True
                GlobTxtChanged = True
            ElseIf result = System.Windows.Forms.DialogResult.No Then
                Chb_EListeSave.Checked = False
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Select Case True takes the first checked season button in the listed order and filters the
    ''' tracks to rows whose Saisson equals its value. If no button is checked, the previous filter
    ''' stays.
    ''' </summary>
    Public Sub FillTrack()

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

    ''' <summary>
    ''' Fills the combo with a fixed list, independent of the tracks table and its filter, and
    ''' selects the first entry.
    ''' </summary>
    Public Sub FillTrack_2018_old()

        comb_track.Items.Clear()
        comb_track.Items.AddRange(New String() {"Nürburgring", "Misano", "Paul Ricard", "Hungaroring", "Zolder", "Monza", "Spa", "Silverstone", "Brands Hatch", "Barcelona", "Zandvoort"})
        comb_track.SelectedIndex = 0

    End Sub

    Public Sub FillTrack_2019_old()

        comb_track.Items.Clear()
        comb_track.Items.AddRange(New String() {"Nürburgring 2019", "Misano 2019", "Paul Ricard 2019", "Hungaroring 2019", "Zolder 2019", "Monza 2019", "Spa 2019", "Silverstone 2019", "Brands Hatch 2019", "Barcelona 2019", "Zandvoort 2019", "Kyalami 2019", "Mount Panorama 2019", "Suzuka 2019", "Laguna Seca 2019"})
        comb_track.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Each season button refilters the track list and marks the settings as modified.
    ''' </summary>
    Private Sub RButton_S1_CheckedChanged(sender As Object, e As EventArgs)
        FillTrack()
        GlobTxtChanged = True
    End Sub

    Private Sub RButton_S2_CheckedChanged(sender As Object, e As EventArgs)
        FillTrack()
        GlobTxtChanged = True
    End Sub

    Private Sub RButton_S3_CheckedChanged(sender As Object, e As EventArgs)
        FillTrack()
        GlobTxtChanged = True
    End Sub


    Private Sub txt_ServRename_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Asc gives the character code. Digits, ASCII letters, the underscore, backspace (8) and
        ' code 127 pass. Every other key is swallowed by setting Handled, so it never reaches the
        ' box.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 65 To 90, 97 To 122, 95, 127, 8
            Case Else
                e.Handled = True
        End Select
    End Sub


    ''' <summary>
    ''' A double click copies the chosen entry list name into the text box; the button below clears
    ''' it again.
    ''' </summary>
    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs) Handles ListBox2.DoubleClick

        If ListBox2.SelectedItem IsNot Nothing Then
            Dim dKlick As String = ListBox2.SelectedItem.ToString
            txt_Eingangsliste.Text = dKlick
        End If

    End Sub

    Private Sub cmd_ElisteDel_Click(sender As Object, e As EventArgs) Handles cmd_ElisteDel.Click
        txt_Eingangsliste.Text = ""
    End Sub

    Private Sub cmd_BoPDel_Click(sender As Object, e As EventArgs) Handles cmd_BoPDel.Click
        txt_BoPListe.Text = ""
    End Sub

    ''' <summary>
    ''' The same double-click copy, for the BoP list name.
    ''' </summary>
    Private Sub ListBox3_DoubleClick(sender As Object, e As EventArgs) Handles ListBox3.DoubleClick

        If ListBox3.SelectedItem IsNot Nothing Then
            Dim dKlick As String = ListBox3.SelectedItem.ToString
            txt_BoPListe.Text = dKlick
        End If

    End Sub

    ''' <summary>
    ''' Scroll fires only when the user moves the slider, so a value set in code does not update the
    ''' label. These three handlers do not mark the settings as modified.
    ''' </summary>
    Private Sub TrackBar_Safety_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Safety.Scroll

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

    ''' <summary>
    ''' ValueChanged fires on every change, including changes made in code, so loading a value here
    ''' updates the label and also sets GlobTxtChanged.
    ''' </summary>
    Private Sub TrackBar_Zufall_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_Zufall.ValueChanged

        Label_Zufall.Text = TrackBar_Zufall.Value
        GlobTxtChanged = True
    End Sub

End Class
End Namespace
