' Edits one named server setting set, its event table and its FTP options, and starts the server
' or an FTP run from it. The constructor sets the UI language, then Load fills the lists, reads
' the FTP ini data and, if SettingStartUp passes, loads the set named by GlobSettingName. Most
' change handlers raise the shared GlobTxtChanged flag, which the Closing handler uses to decide
' whether to offer a save. A second shared flag, GlobEventChange, is raised by the edit button and
' by failed grid checks, and blocks start, save and FTP until Cmd_EventOK validates the event grid
' and clears it.
Imports System.Security.AccessControl
Imports System.ComponentModel
Namespace AccServerManagerV4
Partial Public Class Form_Server
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can attach to these controls and the
    ''' grid columns.
    ''' </summary>
    Friend WithEvents TrackBar_ATemp As System.Windows.Forms.TrackBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Meta As System.Windows.Forms.TextBox
    Friend WithEvents Chb_AssistR As System.Windows.Forms.CheckBox
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServernameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoppDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SettingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntrylistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoPlistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UDPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServerExeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UDPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AktivDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RButton_S3 As RadioButton
    Friend WithEvents Label46 As Label
    Friend WithEvents Chb_VorzAbbruch As CheckBox

    ''' <summary>
    ''' The UI culture is set before InitializeComponent so that anything resolved by culture while
    ''' building the controls, and afterwards on this thread, sees the chosen language; a
    ''' GlobLanguage other than "DE" or "EN" leaves the thread's existing UI culture in place.
    ''' </summary>
    Public Sub New()
        Select Case GlobLanguage
            Case "DE"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("de")
            Case "EN"
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        End Select
        InitializeComponent()
    End Sub

    '****************************************************************************************************************************
    'Laden des Forms und Abspeichern beim Schliessen des Form
    Private Sub Form_Server_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '*****************************************************************************************************************
        ACCTracksTA.Fill(Me.DSet_Event.ACCTracks)
        '****************************************************************************************************
        txt_settings.Text = GlobSettingName
        ' Restores the last entry list name and its active flag; setting Checked here can fire
        ' Chb_EListeaktiv_CheckedChanged and raise GlobTxtChanged.
        txt_Eingangsliste.Text = GlobLastEListe
        Chb_EListeaktiv.Checked = GlobLastEListeAktiv
        '----------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim GridC As DataGridViewComboBoxColumn = CType(Grid_Events.Columns(0), DataGridViewComboBoxColumn)
        ' The session-type column gets localized texts, so a cell value that matches none of these
        ' items (for example one stored under the other language) has no entry in the combo list
        ' and raises DataError, which the empty handler below swallows.
        GridC.Items.Add(My.Resources.Resources_Lang.practice)
        GridC.Items.Add(My.Resources.Resources_Lang.qualifying)
        GridC.Items.Add(My.Resources.Resources_Lang.race)
        ' ---------------------------------ComboV--- Wochentag---------------------------------------------------------
        Dim GridW As DataGridViewComboBoxColumn = CType(Grid_Events.Columns(1), DataGridViewComboBoxColumn)
        ' Column 1 offers the same localized weekday choices, Friday through Sunday; as with
        ' column 0, the CType above throws if the designer column at that index is not a combo box
        ' column.
        GridW.Items.Add(My.Resources.Resources_Lang.friday)
        GridW.Items.Add(My.Resources.Resources_Lang.saturday)
        GridW.Items.Add(My.Resources.Resources_Lang.sunday)
        '*************************************************************************************************************************'
        If GlobToolTipSet = True Then
            ' The tooltip is switched on or off as a whole from the global setting rather than per
            ' control.
            ToolTip_Server.Active = True
        Else
            ToolTip_Server.Active = False
        End If

        '***************************************************************************************************************************
        FillTrack()
        '*************************************************************************************************************************
        'Lädt alle Einstellungen von Ini Dateien
        '***************************************************************************************************************************
        InI.IniLoadFTPUpload()
        '********************************************************************************************************************************
        InI.IniLoadFTPDownload()
        '************************************************************************************************************************************
        InI.iniLoadFTP()
        '*********************************************************************************************************************************
        Txt_FtpInfo.Text = My.Resources.Resources_Lang.ftpinfo
        ' Tested after the three ini loads above, so the FTP button and both FTP group boxes
        ' follow whatever value those loads left in GlobUseFTP; when it is False the button is
        ' disabled and turned transparent.
        If GlobUseFTP = True Then
            Cmd_FtpStart.Enabled = True
            Cmd_FtpStart.BackColor = Color.FromArgb(158, 186, 224)
            GroupBox9.Enabled = True
            GroupBox10.Enabled = True
        Else
            Cmd_FtpStart.Enabled = False
            Cmd_FtpStart.BackColor = Color.Transparent
            GroupBox9.Enabled = False
            GroupBox10.Enabled = False
        End If
        Dim Set_name As String

        Set_name = GlobSettingName

        ' Only when SettingStartUp returns True are the setting, event rules and rename data
        ' loaded for the current name and the lists filled; otherwise the form opens with just the
        ' values set above.
        If MySettingns.SettingStartUp() = True Then

            ' The three loads use the same name, so the settings, event rules and rename data all
            ' come from one set, the same order ListBox1_DoubleClick uses.
            MySettingns.SettingLoad(Set_name)
            ERules.EventRulesLoad(Set_name)
            InI.IniServRenameRead(Set_name)

            '****************************************************************************************************************
            DirlistServer()
            Filelist()

            ' ListBox3 is passed in, so the list helper fills this form's box rather than one of
            ' its own choosing.
            DirListBopListNew(ListBox3)

            RunServerRead()
            ' Control.Update repaints any invalidated areas now, before RunServerRead's results
            ' wait for the next paint cycle.
            Update()

            ' Reset last because filling the controls fires the TextChanged and CheckedChanged
            ' handlers below, each of which sets GlobTxtChanged; without this reset, every close
            ' after a load would ask to save.
            GlobTxtChanged = False
        End If
    End Sub

    ''' <summary>
    ''' Closing runs the two "save" checks over all controls before testing GlobTxtChanged.
    ''' Answering Yes saves, and a failed save cancels the close and exits before RunServerSave.
    ''' Answering No jumps straight to RunServerSave, so the server list is written on every close
    ''' that is not cancelled.
    ''' </summary>
    Private Sub Form_Server_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '********************************************************************************************************************************
        Check.CheckTextboxControl(Me, "save")
        Check.DoToAllControls(Me, "save")
        If GlobTxtChanged = True Then

            Select Case MessageBox.Show(My.Resources.Resources_Lang.settingchangedcloseapp, "ACC-ServerManager", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    ' On success the flag is cleared; on failure e.Cancel keeps the form open and
                    ' Exit Sub skips RunServerSave.
                    If SaveSettings() = True Then
                        Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsaveok
                    Else
                        Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsacanceled
                        e.Cancel = True
                        Exit Sub
                    End If
                    GlobTxtChanged = False
                Case System.Windows.Forms.DialogResult.No
                    GoTo Abfrage2
            End Select
        End If
' Both the No answer and the case with no pending changes arrive here.
Abfrage2:

        RunServerSave()
    End Sub

    ''' <summary>
    ''' Loading another set repeats Load's three loads for the chosen name, but only if
    ''' IsSettingTrue accepts it. Setting txt_settings.Text fires its TextChanged handler, which is
    ''' why GlobTxtChanged is cleared at the end. The directory and file lists are not refreshed
    ''' here.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        If Not ListBox1.SelectedItem Is Nothing Then
            Dim SettingName As String = ListBox1.SelectedItem.ToString
            If IsSettingTrue(SettingName) = True Then
                txt_settings.Text = SettingName
                GlobSettingName = SettingName
                SettingLoad(SettingName)
                ERules.EventRulesLoad(SettingName)
                InI.IniServRenameRead(SettingName)
                GlobTxtChanged = False
            End If
        End If
    End Sub

    Private Sub Cmd_beenden_Click(sender As System.Object, e As System.EventArgs)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Guards run in order: first an incomplete event row, then unconfirmed event edits. Only then
    ''' does SettingServerStart run. Its result only picks the status text: the rename data and the
    ''' server list are saved whether or not the start succeeded. Settings themselves are not saved
    ''' by this button.
    ''' </summary>
    Private Sub Cmd_start_Click(sender As System.Object, e As System.EventArgs) Handles cmd_start.Click
        '***************************************************************************************************************
        'Event tabelle darf keine nicht ausgefüllte Zeile enthalten
        If Check.DataGridZeroCellCheck(Grid_Events) = True Then
            ' Puts the grid straight into edit mode, the same state Cmd_EventEdit produces, and
            ' raises GlobEventChange so the user must confirm with Cmd_EventOK before a later
            ' start passes the second guard.
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            GlobEventChange = True
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Cmd_EventOK.Enabled = True
            Cmd_EventEdit.Enabled = False
            Cmd_EventEdit.BackColor = System.Drawing.Color.Transparent
            Cmd_EventOK.BackColor = Color.LightGreen
            Exit Sub
        End If


        '********************************************************************************************************************
        'Abfrage ob Events bearbeitet wurden aber noch nicht geprüft/übernommen.
        If GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventseditetnoserverstart, "ACC ServerManager")
            Exit Sub
        End If
        '********************************************************************************************************************
        If SettingServerStart() Then
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartok
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.serverstartcancel
        End If
        '************************************************************************************************************************
        'Eingangslistename speichern
        IniServRenameSave(GlobSettingName)
        RunServerSave()
    End Sub


    ''' <summary>
    ''' The server directory list is refreshed whether the delete succeeded or was cancelled, so
    ''' ListBox contents always match the disk after this click.
    ''' </summary>
    Private Sub Cmd_setdel_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_setdel.Click
        'Lösch aktuelles einstelllungsset
        If DeleteSetting() Then
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingdeleteok
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingdeletecanceled
        End If
        DirlistServer()
    End Sub

    ''' <summary>
    ''' A set is saved only with a track chosen, no empty cells in the event grid, and no
    ''' unconfirmed event edits. The name is then taken from txt_settings, so everything below
    ''' writes under the name currently typed. Both FTP ini sections are written before
    ''' SaveSettings. The rename data and event rules are saved even when SaveSettings returns
    ''' False.
    ''' </summary>
    Private Sub Cmd_setsave_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_setsave.Click
        '******************************************************************************************************************************
        If comb_track.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiseracetrack, "ACC-SeverManager")
            Exit Sub
        End If
        '*****************************************************************************************************************************
        'Event tabelle darf keine nicht ausgefüllte Zeile enthalten
        If Check.DataGridZeroCellCheck(Grid_Events) = True Then
            ' Unlike the start and FTP buttons, this path unlocks the grid without raising
            ' GlobEventChange or switching the Edit/OK buttons.
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "ACC-ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If

        '********************************************************************************************************************
        'Abfrage ob Events bearbeitet wurden aber noch nicht geprüft/übernommen.
        If GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventseditetnosettingsave, "ACC-ServerManager")
            Exit Sub
        End If
        '*******************************************************************************************************************
        GlobSettingName = txt_settings.Text
        '*************************************************************************************************************
        IniSaveFTPUpload()
        '******************************************************************************************************************
        IniSaveFTPDownload()
        '*********************************************************************************************************************************************
        'Speichert alle Einstellungen
        If SaveSettings() = True Then
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsaveok
        Else
            Frm_Main.StatusLabel3.Text = My.Resources.Resources_Lang.settingsacanceled
        End If
        '*********************************************************************************************************************
        'Dienst zur Neu Anlage oder Änderung der Eventwerte für Server bei Server start
        IniServRenameSave(GlobSettingName)
        '******************************************************************************************************************'
        ERules.EventRulesSave(GlobSettingName)
        '***************************************************************************************************************
    End Sub

    Private Sub txt_wolken_LostFocus(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub Txt_regen_LostFocus(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each bound change handler in this form only raises GlobTxtChanged. Form_Server_Load and
    ''' ListBox1_DoubleClick clear it after loading, and the Closing handler clears it after a
    ''' successful save.
    ''' </summary>
    Private Sub Txt_settings_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_settings.TextChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Taktiv_CheckedChanged(sender As System.Object, e As System.EventArgs)
        GlobTxtChanged = True

    End Sub

    Private Sub chb_Qaktiv_CheckedChanged(sender As System.Object, e As System.EventArgs)
        GlobTxtChanged = True

    End Sub

    Private Sub chb_Raktiv_CheckedChanged(sender As System.Object, e As System.EventArgs)
        GlobTxtChanged = True

    End Sub

    ''' <summary>
    ''' As with the other checkboxes, a change only marks the set as modified; nothing is written
    ''' until a save.
    ''' </summary>
    Private Sub Chb_ServerLock_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_ServerLock.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Leaderboard_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Leaderboard.CheckedChanged
        GlobTxtChanged = True

    End Sub

    ''' <summary>
    ''' Also fires when Form_Server_Load restores Chb_EListeaktiv from GlobLastEListeAktiv, which is
    ''' one of the reasons Load clears the flag afterwards.
    ''' </summary>
    Private Sub Chb_EListeaktiv_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_EListeaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_ServerLobby_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_ServerLobby.CheckedChanged
        GlobTxtChanged = True

    End Sub

    Private Sub comb_track_TextChanged(sender As System.Object, e As System.EventArgs) Handles comb_track.TextChanged
        GlobTxtChanged = True
    End Sub

    ''' <summary>
    ''' Uses the same two guards as Cmd_start_Click, with its own message for unconfirmed edits.
    ''' ListBox6 is cleared and framed with a start line, a blank line and an end line around
    ''' SettingFtpStart, so each click shows one fresh log.
    ''' </summary>
    Private Sub Cmd_FtpStart_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_FtpStart.Click
        '**************************************************************************************************************************************
        'Event tabelle darf keine nicht ausgefüllte Zeile enthalten
        If Check.DataGridZeroCellCheck(Grid_Events) = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            GlobEventChange = True
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Cmd_EventOK.Enabled = True
            Cmd_EventEdit.Enabled = False
            Cmd_EventEdit.BackColor = System.Drawing.Color.Transparent
            Cmd_EventOK.BackColor = Color.LightGreen
            Exit Sub
        End If
        '********************************************************************************************************************
        'Abfrage ob Events bearbeitet wurden aber noch nicht geprüft/übernommen.
        If GlobEventChange = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventeditetftpstartno, "ACC ServerManager")
            Exit Sub
        End If
        '*****************************************************************************************************************************
        ListBox6.Items.Clear()
        ' The blank entry separates the start header from the lines that follow it.
        ListBox6.Items.Add(My.Resources.Resources_Lang.ftpstartok)
        ListBox6.Items.Add(" ")
        '***********************************************************************************************************************************
        SettingFtpStart()
        '*****************************************************************************************************************************
        ListBox6.Items.Add(My.Resources.Resources_Lang.ftpend)
        '****************************************************************************************************
    End Sub

    ''' <summary>
    ''' Each FTP upload and download option below marks the set as changed. Cmd_setsave_Click writes
    ''' these options through IniSaveFTPUpload and IniSaveFTPDownload.
    ''' </summary>
    Private Sub Chb_FTPUploadaktiv_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_FTPUploadaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Accs_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Accs.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Config_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Config.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Events_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Events.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Settings_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Settings.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_Entry_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_Entry.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FTPDownloadaktiv_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_FTPDownloadaktiv.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FtpLeaderBoard_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_FtpLeaderBoard.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_FtpDelLeaderboard_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_FtpDelLeaderboard.CheckedChanged
        GlobTxtChanged = True
    End Sub

    ''' <summary>
    ''' Unlocks the grid for editing and swaps which of Edit and OK is enabled. It sets
    ''' GlobEventChange, which blocks start, save and FTP until Cmd_EventOK_Click passes its checks.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_EventEdit.Click
        '*************************************************************************************************
        Grid_Events.ReadOnly = False
        Grid_Events.AllowUserToAddRows = True
        Cmd_EventOK.Enabled = True
        Cmd_EventEdit.Enabled = False
        Cmd_EventOK.BackColor = Color.LightGreen
        GlobEventChange = True
    End Sub

    ''' <summary>
    ''' The grid is locked and AllowUserToAddRows turned off before checking, which removes the
    ''' blank new-row placeholder from Rows before DataGridZeroCellCheck runs. Either failed check
    ''' reopens the grid and leaves GlobEventChange raised. Only when both checks pass are the
    ''' buttons swapped back and the flag cleared.
    ''' </summary>
    Private Sub Cmd_EventOK_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_EventOK.Click
        '*************************************************************************************************
        'pruft ob Saison EventTabelle Leer ist
        Grid_Events.ReadOnly = True
        Grid_Events.AllowUserToAddRows = False

        If Check.DataGridZeroCellCheck(Grid_Events) = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventstablenodata, "Acc ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If
        '*******************************************************************
        If Check.EventsCheck() = True Then
            MessageBox.Show(My.Resources.Resources_Lang.eventcheckmsgbox_1 + " " & vbLf & My.Resources.Resources_Lang.eventcheckmsgbox_2 & vbLf & My.Resources.Resources_Lang.eventcheckmsgbox_3 & vbLf & My.Resources.Resources_Lang.eventcheckmsgbox_4 & vbLf & vbLf & My.Resources.Resources_Lang.eventcheckmsgbox_5, "ACC ServerManager")
            Grid_Events.ReadOnly = False
            Grid_Events.AllowUserToAddRows = True
            Exit Sub
        End If
        ' Reached only when both checks passed, so this is the only path in this form that clears
        ' GlobEventChange.
        Cmd_EventOK.Enabled = False
        Cmd_EventEdit.Enabled = True
        Cmd_EventOK.BackColor = System.Drawing.Color.Transparent
        GlobEventChange = False
    End Sub

    ''' <summary>
    ''' Each of the three password boxes flips its own UseSystemPasswordChar. If their states
    ''' differ, they stay different: with the server password masked and the admin password shown,
    ''' one click shows the server password and masks the admin one.
    ''' </summary>
    Private Sub Cmd_PasswortView_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_PasswortView.Click
        'view Password
        '********************************************************************************************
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

    ''' <summary>
    ''' Handling DataError with an empty body suppresses the DataGridView's default error dialog,
    ''' for example for a combo cell whose value is not in its item list; the bad value is left
    ''' unreported.
    ''' </summary>
    Private Sub Grid_Events_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Grid_Events.DataError

    End Sub

    Private Sub Cmd_EventDel_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_EventDel.Click
        'DataGrid löschen
        '**************************************************************************************************************
        Dim antwort As DialogResult
        antwort = MessageBox.Show(My.Resources.Resources_Lang.eventstabledelete, "ACC ServerManager", MessageBoxButtons.YesNo)
        ' Anything other than Yes leaves the table untouched.
        If antwort <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        ' Clearing the table does not change GlobEventChange, so an empty grid is only caught
        ' later by DataGridZeroCellCheck at start, save or confirm.
        Me.DSet_Event.DataEvent.Clear()
    End Sub

    Private Sub Cmd_EventPQR_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_EventPQR.Click
        '****************************************************************************
        '********************************************************************************
        Call PQR()
    End Sub

    Private Sub Cmd_EventPQQRR_Click(sender As System.Object, e As System.EventArgs) Handles Cmd_EventPQQRR.Click
        '**********************************************************************************************************
        Call PQQRR()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' The method name does not match its control; the Handles clause binds it to Chb_ErundeKurz.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_ErundeKurz.CheckedChanged
        GlobTxtChanged = True

    End Sub

    Private Sub Chb_EListeSave_CheckedChanged(sender As System.Object, e As System.EventArgs)

        If Chb_EListeSave.Checked = True And Chb_EListeaktiv.Checked = True Then
            Dim antwort As DialogResult
            antwort = MessageBox.Show(My.Resources.Resources_Lang.eventlistedump, "ACC ServerManager", MessageBoxButtons.YesNo)
            If antwort = Windows.Forms.DialogResult.Yes Then
                Chb_EListeSave.Checked = True
                GlobTxtChanged = True
            ElseIf antwort = Windows.Forms.DialogResult.No Then
                Chb_EListeSave.Checked = False
                Exit Sub
            End If
        End If

    End Sub

    Private Sub Chb_LANErk_CheckedChanged(sender As System.Object, e As System.EventArgs)
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_AutoDQ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_AutoDQ.CheckedChanged
        GlobTxtChanged = True

    End Sub

    Private Sub Num_sstartuiz_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Num_sstartuiz.ValueChanged

    End Sub

    ''' <summary>
    ''' Like the other race-rule checkboxes down to the end of the class, this only marks the set as
    ''' changed for the save prompt on closing.
    ''' </summary>
    Private Sub ChB_TrainingBStopp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChB_TrainingBStopp.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_TankenRennen_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_TankenRennen.CheckedChanged
        GlobTxtChanged = True
    End Sub

    Private Sub Chb_PflichtBStopp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chb_PflichtBStopp.CheckedChanged
        GlobTxtChanged = True
    End Sub

End Class
End Namespace
