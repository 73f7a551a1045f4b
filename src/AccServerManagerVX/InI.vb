Imports System.Data.SqlClient

Namespace AccServerManagerVX
Module InI

    Public Function INI_ReadValueFromFile(strSection As String, strKey As String, strDefault As String, strFile As String) As String
        Dim sBuffer As String = Space(1024)
        ' Reads one key through the Windows GetPrivateProfileString call into a 1024-character
        ' buffer filled with spaces. The buffer length is passed as its size, so at most 1023
        ' characters come back for a long value. When the section, key or file is absent, the call
        ' copies strDefault instead, and every load routine in this module relies on that to
        ' supply its fallback.
        Dim iLen As Integer = GetPrivateProfileString(strSection, strKey, strDefault, sBuffer, sBuffer.Length, strFile)
        ' iLen counts only the characters copied, without the terminating null, so Substring(0,
        ' iLen) drops the space padding; a zero length gives an empty string.
        INI_ReadValueFromFile = sBuffer.Substring(0, iLen)
    End Function

    ''' <summary>
    ''' Every write in this module goes through this wrapper. Callers often pass Booleans and
    ''' numbers as strValue; implicit conversion turns them into text such as "True", "False" or
    ''' "3", which is the form the matching load routines convert back. No caller here checks the
    ''' returned flag.
    ''' </summary>
    Public Function INI_WriteValueToFile(strSection As String, strKey As String,
                                 strValue As String, strFile As String) As Boolean
        'Returns TRUE (non zero) on success, zero on failure.
        INI_WriteValueToFile = WritePrivateProfileString(strSection, strKey, strValue, strFile)
    End Function


    ''' <summary>
    ''' Reads only the language, from accmanager.ini under GlobPfad, with "DE" as the fallback when
    ''' the key or file is missing. GlobPfad must already be set before this runs, because the path
    ''' is built from it.
    ''' </summary>
    Public Sub iniLangLoad()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            GlobalV.GlobLanguage = INI_ReadValueFromFile("Configuration", "Language", "DE", x)
        Catch ex As Exception
            ' On any exception the localized read-error text is shown with the routine name
            ' appended, and GlobLanguage keeps its previous value.
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "iniLangLoad ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Copies settings from accmanager.ini under GlobPfadV4 into the globals and shows the FTP
    ''' fields and the settings path on Form_Optionen. It then writes the same values to
    ''' accmanager.ini under GlobPfad. The read phase must finish first, because the writes take
    ''' their values from the globals it just filled. If any read or conversion throws, the catch
    ''' skips everything after it, including all writes.
    ''' </summary>
    Public Sub ImportOptionenV4()
        Try
            ' x is the localized BasisSetting text, used only as the fallback for LastSetting when
            ' the source file has no such key.
            Dim x As String = My.Resources.Resources_Lang.BasisSetting

            Dim s As String = GlobalV.GlobPfadV4 & "\accmanager.ini"
            GlobalV.GlobUseFTP = INI_ReadValueFromFile("Configuration", "UseFtp", "False", s)
            GlobalV.GlobPDBUpdate = INI_ReadValueFromFile("Configuration", "PUpdate", "True", s)
            GlobalV.GlobLoadLastSetting = INI_ReadValueFromFile("Setting", "LoadLastSetting", "False", s)
            GlobalV.GlobLanguage = INI_ReadValueFromFile("Configuration", "Language", "DE", s)
            ' The fallback here is the number 0, which implicit conversion passes to the call as
            ' the text "0".
            GlobalV.GlobABereich = INI_ReadValueFromFile("Arbeitsbereich", "Bereich", 0, s)
            GlobalV.GlobToolTipSet = INI_ReadValueFromFile("Setting", "ToolTipSet", "True", s)
            GlobalV.GlobAutoUpdate = INI_ReadValueFromFile("Update", "AutoUpdate", "True", s)
            GlobalV.GlobLastSetting = INI_ReadValueFromFile("Setting", "LastSetting", x, s)
            ' GlobFTParry uses fixed slots: 0 for Benutzer, 2 for Serveradr, 3 to 6 for the Dir
            ' keys and 7 for Port. Slot 1 is not touched in this routine; only iniLoadFTP fills
            ' it. IniSaveFTP and iniLoadFTP use the same slot numbers, so all three must stay
            ' aligned.
            GlobalV.GlobFTParry(0) = INI_ReadValueFromFile("FTP", "Benutzer", "", s)
            GlobalV.GlobFTParry(2) = INI_ReadValueFromFile("FTP", "Serveradr", "", s)
            GlobalV.GlobFTParry(3) = INI_ReadValueFromFile("FTP", "DirAccs", "", s)
            GlobalV.GlobFTParry(4) = INI_ReadValueFromFile("FTP", "DirCfg", "", s)
            GlobalV.GlobFTParry(5) = INI_ReadValueFromFile("FTP", "DirResult", "", s)
            GlobalV.GlobFTParry(6) = INI_ReadValueFromFile("FTP", "DirCar", "", s)
            GlobalV.GlobFTParry(7) = INI_ReadValueFromFile("FTP", "Port", "", s)

            '@@@@@@@@@@@@@@@@@ Display
            Form_Optionen.txt_pfadsettings.Text = GlobalV.GlobSettingPfad

            Form_Optionen.Txt_FtpBenutzerName.Text = GlobalV.GlobFTParry(0)
            Form_Optionen.Txt_FtpServerAdresse.Text = GlobalV.GlobFTParry(2)
            Form_Optionen.Txt_FtpServerV_accs.Text = GlobalV.GlobFTParry(3)
            Form_Optionen.Txt_FtpServerV_cfg.Text = GlobalV.GlobFTParry(4)
            Form_Optionen.Txt_FtpServerV_result.Text = GlobalV.GlobFTParry(5)
            Form_Optionen.Txt_FtpServerV_car.Text = GlobalV.GlobFTParry(6)
            Form_Optionen.Txt_FtpServerPort.Text = GlobalV.GlobFTParry(7)

            ' The target file differs from the source: v is built from GlobPfad, while s was built
            ' from GlobPfadV4. WritePrivateProfileString creates the key, and the file if needed,
            ' as each value is written.
            Dim v As String = GlobalV.GlobPfad & "\accmanager.ini"
            INI_WriteValueToFile("Configuration", "UseFtp", GlobalV.GlobUseFTP, v)
            INI_WriteValueToFile("Configuration", "PUpdate", GlobalV.GlobPDBUpdate, v)
            INI_WriteValueToFile("Setting", "LoadLastSetting", GlobalV.GlobLoadLastSetting, v)
            INI_WriteValueToFile("Configuration", "Language", GlobalV.GlobLanguage, v)
            INI_WriteValueToFile("Arbeitsbereich", "Bereich", GlobalV.GlobABereich, v)
            INI_WriteValueToFile("Setting", "ToolTipSet", GlobalV.GlobToolTipSet, v)
            INI_WriteValueToFile("Update", "AutoUpdate", GlobalV.GlobAutoUpdate, v)
            INI_WriteValueToFile("Setting", "LastSetting", GlobalV.GlobLastSetting, v)
            INI_WriteValueToFile("FTP", "Benutzer", GlobalV.GlobFTParry(0), v)
            INI_WriteValueToFile("FTP", "Serveradr", GlobalV.GlobFTParry(2), v)
            INI_WriteValueToFile("FTP", "DirAccs", GlobalV.GlobFTParry(3), v)
            INI_WriteValueToFile("FTP", "DirCfg", GlobalV.GlobFTParry(4), v)
            INI_WriteValueToFile("FTP", "DirResult", GlobalV.GlobFTParry(5), v)
            INI_WriteValueToFile("FTP", "DirCar", GlobalV.GlobFTParry(6), v)
            INI_WriteValueToFile("FTP", "Port", GlobalV.GlobFTParry(7), v)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoad ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the current GlobServerPId under [Server] PID in the Server.ini inside the folder
    ''' named SettingName below GlobSettingPfad. PIDRead and the two rename-read routines read the
    ''' same key back.
    ''' </summary>
    Public Sub IniSavePIDAutoStart(ByVal SettingName As String)
        Try
            Dim y As String = GlobalV.GlobSettingPfad & "\" & SettingName & "\Server.ini"
            Dim w As String = CStr(GlobalV.GlobServerPId)
            INI_WriteValueToFile("Server", "PID", w, y)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSavePIDAutoStart ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the setting name from Form_Server.txt_settings, keeps it in GlobLastSetting and
    ''' persists it, so the global and the file agree after the call.
    ''' </summary>
    Public Sub IniSaveServer()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            GlobalV.GlobLastSetting = Form_Server.txt_settings.Text
            INI_WriteValueToFile("Setting", "LastSetting", GlobalV.GlobLastSetting, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveServer ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Copies every option from Form_Optionen into the globals first and only then writes them. If
    ''' a write throws, the globals already hold the form state. IniLoadOptionen reads back these
    ''' same sections and keys, so a key renamed here must be renamed there too.
    ''' </summary>
    Public Sub IniSaveOptionen()

        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            GlobalV.GlobUseFTP = Form_Optionen.Chb_FTP.Checked
            GlobalV.GlobLoadLastSetting = Form_Optionen.ChB_lastSetting.Checked
            GlobalV.GlobAutoUpdate = Form_Optionen.ChB_autoUpdateSuche.Checked
            GlobalV.GlobToolTipSet = Form_Optionen.Chb_Tooltipp.Checked
            GlobalV.GlobPDBUpdate = Form_Optionen.Chb_PUpdate.Checked
            GlobalV.GlobAccsmLogging = Form_Optionen.CB_AccsmLog.Checked
            GlobalV.GlobSettingPfad = Form_Optionen.txt_pfadsettings.Text
            GlobalV.GlobAccServerPfad = Form_Optionen.txt_pfadaccserver.Text
            GlobalV.GlobLanguage = Form_Optionen.Cmb_Sprache.Text
            ' Maps the combo index to the stored value. Index -1 or 0 gives 0, and any higher
            ' index is shifted up by one, so index 1 gives 2 and index 2 gives 3. The value 1 is
            ' never produced by this line.
            GlobalV.GlobABereich = If(Form_Optionen.Cmb_Bereich.SelectedIndex < 1, 0, Form_Optionen.Cmb_Bereich.SelectedIndex + 1)
            ' Num_Waittime.Value is a Decimal that is converted to the global's type on
            ' assignment, and it reaches the file as text under AutoStart/Waittime.
            GlobalV.GlobWaitTimeServerStart = Form_Optionen.Num_Waittime.Value
            GlobalV.GlobOpenWeatherApiKey = Form_Optionen.Txt_OWApiKey.Text
            GlobalV.GlobLiveWetterAktiv = Form_Optionen.Chb_WetterAktiv.Checked
            GlobalV.GlobLiveWetterPrivat = Form_Optionen.Chb_WetterPrivat.Checked

            ' GlobPfad is written into the file that lives under GlobPfad itself. IniReadStart and
            ' IniLoadOptionen read it back with the current value as the fallback.
            INI_WriteValueToFile("Configuration", "GlobPfad", GlobalV.GlobPfad, x)
            INI_WriteValueToFile("Configuration", "SettingPfad", GlobalV.GlobSettingPfad, x)
            INI_WriteValueToFile("Configuration", "AccServerPfad", GlobalV.GlobAccServerPfad, x)
            INI_WriteValueToFile("Configuration", "Language", GlobalV.GlobLanguage, x)
            INI_WriteValueToFile("Configuration", "UseFtp", GlobalV.GlobUseFTP, x)
            INI_WriteValueToFile("Configuration", "PUpdate", GlobalV.GlobPDBUpdate, x)
            INI_WriteValueToFile("Arbeitsbereich", "Bereich", GlobalV.GlobABereich, x)
            INI_WriteValueToFile("Setting", "LoadLastSetting", GlobalV.GlobLoadLastSetting, x)
            INI_WriteValueToFile("Setting", "ToolTipSet", GlobalV.GlobToolTipSet, x)
            INI_WriteValueToFile("Update", "AutoUpdate", GlobalV.GlobAutoUpdate, x)
            INI_WriteValueToFile("Logging", "ACCSM", GlobalV.GlobAccsmLogging, x)
            INI_WriteValueToFile("AutoStart", "Waittime", GlobalV.GlobWaitTimeServerStart, x)
            INI_WriteValueToFile("OWAPI", "Key", GlobalV.GlobOpenWeatherApiKey, x)
            INI_WriteValueToFile("OWAPI", "Aktiv", GlobalV.GlobLiveWetterAktiv, x)
            INI_WriteValueToFile("OWAPI", "Privat", GlobalV.GlobLiveWetterPrivat, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveOptionen ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the main file into the globals. Each path key falls back to the global's current
    ''' value, so a missing key keeps what the program already had. Flags and numbers pass Boolean
    ''' or Integer defaults, which implicit conversion turns into text such as "False" or "1500"
    ''' before the call. A read value that cannot convert to the target global's type throws, and
    ''' the catch leaves every later global unchanged.
    ''' </summary>
    Public Sub IniLoadOptionen()
        Try
            Dim x As String = My.Resources.Resources_Lang.BasisSetting

            Dim s As String = GlobalV.GlobPfad & "\accmanager.ini"
            ' s was built before this line, so even if GlobPfad changes here, the remaining reads
            ' still use the original file.
            GlobalV.GlobPfad = INI_ReadValueFromFile("Configuration", "GlobPfad", GlobalV.GlobPfad, s)
            GlobalV.GlobSettingPfad = INI_ReadValueFromFile("Configuration", "SettingPfad", GlobalV.GlobSettingPfad, s)
            GlobalV.GlobAccServerPfad = INI_ReadValueFromFile("Configuration", "AccServerPfad", GlobalV.GlobAccServerPfad, s)
            GlobalV.GlobUseFTP = INI_ReadValueFromFile("Configuration", "UseFtp", False, s)
            GlobalV.GlobLoadLastSetting = INI_ReadValueFromFile("Setting", "LoadLastSetting", False, s)
            GlobalV.GlobToolTipSet = INI_ReadValueFromFile("Setting", "ToolTipSet", True, s)
            GlobalV.GlobAutoUpdate = INI_ReadValueFromFile("Update", "AutoUpdate", True, s)
            GlobalV.GlobABereich = INI_ReadValueFromFile("Arbeitsbereich", "Bereich", 0, s)
            ' x, the localized BasisSetting text, is the fallback for LastSetting when the key is
            ' missing.
            GlobalV.GlobLastSetting = INI_ReadValueFromFile("Setting", "LastSetting", x, s)
            GlobalV.GlobPDBUpdate = INI_ReadValueFromFile("Configuration", "PUpdate", True, s)
            GlobalV.GlobAccsmLogging = INI_ReadValueFromFile("Logging", "ACCSM", False, s)
            GlobalV.GlobWaitTimeServerStart = INI_ReadValueFromFile("AutoStart", "Waittime", 1500, s)
            GlobalV.GlobOpenWeatherApiKey = INI_ReadValueFromFile("OWAPI", "Key", "", s)
            GlobalV.GlobLiveWetterAktiv = INI_ReadValueFromFile("OWAPI", "Aktiv", False, s)
            GlobalV.GlobLiveWetterPrivat = INI_ReadValueFromFile("OWAPI", "Privat", True, s)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoad ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Records Start=True in [Configuration]. There is no Try here, so any exception reaches the
    ''' caller.
    ''' </summary>
    Public Sub IniSaveStart()
        Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
        INI_WriteValueToFile("Configuration", "Start", True, x)
    End Sub

    ''' <summary>
    ''' Reads only the three path keys, each falling back to its current global, with no Try, so
    ''' errors go to the caller. s is fixed from GlobPfad before the first read may replace
    ''' GlobPfad.
    ''' </summary>
    Public Sub IniReadStart()
        Dim s As String = GlobalV.GlobPfad & "\accmanager.ini"
        GlobalV.GlobPfad = INI_ReadValueFromFile("Configuration", "GlobPfad", GlobalV.GlobPfad, s)
        GlobalV.GlobSettingPfad = INI_ReadValueFromFile("Configuration", "SettingPfad", GlobalV.GlobSettingPfad, s)
        GlobalV.GlobAccServerPfad = INI_ReadValueFromFile("Configuration", "AccServerPfad", GlobalV.GlobAccServerPfad, s)
    End Sub

    ''' <summary>
    ''' Collects the FTP fields from Form_Optionen into an array using the same slot layout as
    ''' GlobFTParry, then writes them. Only slot 1 is changed before storage, through ToBase64.
    ''' iniLoadFTP applies FromBase64 to the same key, so the two calls must stay paired. The
    ''' globals are not updated here.
    ''' </summary>
    Public Sub IniSaveFTP()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            ' An upper bound of 7 gives eight elements, indices 0 through 7.
            Dim s(7) As String

            s(0) = Form_Optionen.Txt_FtpBenutzerName.Text
            s(1) = ToBase64(Form_Optionen.Txt_FtpPasswort.Text)

            s(2) = Form_Optionen.Txt_FtpServerAdresse.Text
            s(3) = Form_Optionen.Txt_FtpServerV_accs.Text
            s(4) = Form_Optionen.Txt_FtpServerV_cfg.Text
            s(5) = Form_Optionen.Txt_FtpServerV_result.Text
            s(6) = Form_Optionen.Txt_FtpServerV_car.Text
            s(7) = Form_Optionen.Txt_FtpServerPort.Text

            INI_WriteValueToFile("FTP", "Benutzer", s(0), x)
            INI_WriteValueToFile("FTP", "Passwort", s(1), x)
            INI_WriteValueToFile("FTP", "Serveradr", s(2), x)
            INI_WriteValueToFile("FTP", "DirAccs", s(3), x)
            INI_WriteValueToFile("FTP", "DirCfg", s(4), x)
            INI_WriteValueToFile("FTP", "DirResult", s(5), x)
            INI_WriteValueToFile("FTP", "DirCar", s(6), x)
            INI_WriteValueToFile("FTP", "Port", s(7), x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTP ", "ACC-ServerManager")
        End Try
    End Sub


    ''' <summary>
    ''' Reads the FTP section into GlobFTParry, passing the Passwort key through FromBase64, then
    ''' copies all eight slots into Form_Optionen. A missing Passwort key hands an empty string to
    ''' FromBase64. UseFtp is read last, after the display, so if an earlier step throws, GlobUseFTP
    ''' keeps its previous value.
    ''' </summary>
    Public Sub iniLoadFTP()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"

            GlobalV.GlobFTParry(0) = INI_ReadValueFromFile("FTP", "Benutzer", "", x)
            GlobalV.GlobFTParry(1) = FromBase64(INI_ReadValueFromFile("FTP", "Passwort", "", x))
            GlobalV.GlobFTParry(2) = INI_ReadValueFromFile("FTP", "Serveradr", "", x)
            GlobalV.GlobFTParry(3) = INI_ReadValueFromFile("FTP", "DirAccs", "", x)
            GlobalV.GlobFTParry(4) = INI_ReadValueFromFile("FTP", "DirCfg", "", x)
            GlobalV.GlobFTParry(5) = INI_ReadValueFromFile("FTP", "DirResult", "", x)
            GlobalV.GlobFTParry(6) = INI_ReadValueFromFile("FTP", "DirCar", "", x)
            GlobalV.GlobFTParry(7) = INI_ReadValueFromFile("FTP", "Port", "", x)

            '@@@@@@@@@@@@@@@@@@@@@@@@@ Display
            Form_Optionen.Txt_FtpBenutzerName.Text = GlobalV.GlobFTParry(0)
            Form_Optionen.Txt_FtpPasswort.Text = GlobalV.GlobFTParry(1)
            Form_Optionen.Txt_FtpServerAdresse.Text = GlobalV.GlobFTParry(2)
            Form_Optionen.Txt_FtpServerV_accs.Text = GlobalV.GlobFTParry(3)
            Form_Optionen.Txt_FtpServerV_cfg.Text = GlobalV.GlobFTParry(4)
            Form_Optionen.Txt_FtpServerV_result.Text = GlobalV.GlobFTParry(5)
            Form_Optionen.Txt_FtpServerV_car.Text = GlobalV.GlobFTParry(6)
            Form_Optionen.Txt_FtpServerPort.Text = GlobalV.GlobFTParry(7)

            GlobalV.GlobUseFTP = INI_ReadValueFromFile("Configuration", "UseFtp", False, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "iniLoadFTP ", "ACC-ServerManager")
        End Try
    End Sub


    '#####################################################################################################
    ' FTP Upload
    Public Sub IniSaveFTPUpload()
        ' Saves the upload choices from Form_Server. Each Checked Boolean is stored in a String
        ' slot, which converts it to "True" or "False", and that text is written. IniLoadFTPUpload
        ' reads the same ten keys in the same slot order and converts them back with CBool, so the
        ' pairing must match in both routines.
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim s(9) As String

            s(0) = Form_Server.Chb_Accs.Checked
            s(1) = Form_Server.Chb_Config.Checked
            s(2) = Form_Server.Chb_Settings.Checked
            s(3) = Form_Server.Chb_Events.Checked
            s(4) = Form_Server.Chb_Entry.Checked
            s(5) = Form_Server.RB_FTPupload.Checked
            s(6) = Form_Server.Chb_EventRules.Checked
            s(7) = Form_Server.Chb_BopListe.Checked
            s(8) = Form_Server.Chb_Cars.Checked
            s(9) = Form_Server.Chb_AssistR.Checked


            INI_WriteValueToFile("FTPUpload", "FileAccs", s(0), x)
            INI_WriteValueToFile("FTPUpload", "FileConfig", s(1), x)
            INI_WriteValueToFile("FTPUpload", "FileSettings", s(2), x)
            INI_WriteValueToFile("FTPUpload", "FileEvents", s(3), x)
            INI_WriteValueToFile("FTPUpload", "FileEntry", s(4), x)
            INI_WriteValueToFile("FTPUpload", "FTPUploadaktiv", s(5), x)
            INI_WriteValueToFile("FTPUpload", "FileEventsRules", s(6), x)
            INI_WriteValueToFile("FTPUpload", "FileBopListe", s(7), x)
            INI_WriteValueToFile("FTPUpload", "FileCarsFiles", s(8), x)
            INI_WriteValueToFile("FTPUpload", "FileAssistRules", s(9), x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTPUpload ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the ten upload keys and applies them to Form_Server. Every key defaults to "False"
    ''' except FTPUploadaktiv, which defaults to "True", so a fresh file selects the upload radio
    ''' button with no file boxes ticked. All reads finish before any control is set.
    ''' </summary>
    Public Sub IniLoadFTPUpload()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim s(9) As String

            s(0) = INI_ReadValueFromFile("FTPUpload", "FileAccs", "False", x)
            s(1) = INI_ReadValueFromFile("FTPUpload", "FileConfig", "False", x)
            s(2) = INI_ReadValueFromFile("FTPUpload", "FileSettings", "False", x)
            s(3) = INI_ReadValueFromFile("FTPUpload", "FileEvents", "False", x)
            s(4) = INI_ReadValueFromFile("FTPUpload", "FileEntry", "False", x)
            s(5) = INI_ReadValueFromFile("FTPUpload", "FTPUploadaktiv", "True", x)
            s(6) = INI_ReadValueFromFile("FTPUpload", "FileEventsRules", "False", x)
            s(7) = INI_ReadValueFromFile("FTPUpload", "FileBopListe", "False", x)
            s(8) = INI_ReadValueFromFile("FTPUpload", "FileCarsFiles", "False", x)
            s(9) = INI_ReadValueFromFile("FTPUpload", "FileAssistRules", "False", x)

            ' CBool accepts "True"/"False" text in any case, and numeric text too. Any other value
            ' throws, and the controls from that slot onward keep their current state.
            Form_Server.Chb_Accs.Checked = CBool(s(0))
            Form_Server.Chb_Config.Checked = CBool(s(1))
            Form_Server.Chb_Settings.Checked = CBool(s(2))
            Form_Server.Chb_Events.Checked = CBool(s(3))
            Form_Server.Chb_Entry.Checked = CBool(s(4))
            Form_Server.RB_FTPupload.Checked = CBool(s(5))
            Form_Server.Chb_EventRules.Checked = CBool(s(6))
            Form_Server.Chb_BopListe.Checked = CBool(s(7))
            Form_Server.Chb_Cars.Checked = CBool(s(8))
            Form_Server.Chb_AssistR.Checked = CBool(s(9))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoadFTPUpload ", "ACC-ServerManager")
        End Try
    End Sub

    'FTP Download

    Public Sub IniSaveFTPDownload()
        ' Follows the same pattern as the upload save, with three slots: the download radio button
        ' and the two leaderboard boxes, stored as "True"/"False" text in [FTPDownload].
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim s(2) As String
            s(0) = Form_Server.RB_FTPdownload.Checked
            s(1) = Form_Server.Chb_FtpLeaderBoard.Checked
            s(2) = Form_Server.Chb_FtpDelLeaderboard.Checked

            INI_WriteValueToFile("FTPDownload", "FTPDownloadaktiv", s(0), x)
            INI_WriteValueToFile("FTPDownload", "FtpLeaderBoard", s(1), x)
            INI_WriteValueToFile("FTPDownload", "FtpDelLeaderboard", s(2), x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTPDownload ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the three download keys with "False" as every fallback, so a fresh file leaves the
    ''' download radio button and both boxes cleared. It then applies them with CBool.
    ''' </summary>
    Public Sub IniLoadFTPDownload()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"

            Dim s(2) As String
            s(0) = INI_ReadValueFromFile("FTPDownload", "FTPDownloadaktiv", "False", x)
            s(1) = INI_ReadValueFromFile("FTPDownload", "FtpLeaderBoard", "False", x)
            s(2) = INI_ReadValueFromFile("FTPDownload", "FtpDelLeaderboard", "False", x)

            Form_Server.RB_FTPdownload.Checked = CBool(s(0))
            Form_Server.Chb_FtpLeaderBoard.Checked = CBool(s(1))
            Form_Server.Chb_FtpDelLeaderboard.Checked = CBool(s(2))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoadFTPDownload ", "ACC-ServerManager")
        End Try
    End Sub

    Public Sub IniSessionSave(ByVal IniSettingNameSave As String)
        Try
            Dim x As String = GlobalV.GlobSettingPfad & "\" & IniSettingNameSave & "\Session.ini"
            ' Writes SessionCountSave=3 into Session.ini inside the named setting folder below
            ' GlobSettingPfad.
            INI_WriteValueToFile("Count", "SessionCountSave", "3", x)

            For i = 0 To (3 - 1)
            Next
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSessionSave ", "ACC-ServerManager")
        End Try
    End Sub

    Public Sub IniSessionread(ByVal IniSettingName As String)
        Try
            Dim s As String = GlobalV.GlobSettingPfad & "\" & IniSettingName & "\Session.ini"
            For i = 0 To (3 - 1)
            Next
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniSessionread ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current server globals, plus the entry-list and BoP list names and their active
    ''' flags, into Server.ini of the named setting. IniServRenameRead reads the same keys back.
    ''' GlobServerPId goes to the same PID key that IniSavePIDAutoStart and PIDSave write, so
    ''' whichever runs last decides the stored value.
    ''' </summary>
    Public Sub IniServRenameSave(ByVal IniNameSave As String)
        Try
            Dim x As String = GlobalV.GlobSettingPfad & "\" & IniNameSave & "\Server.ini"

            INI_WriteValueToFile("Server", "Servername", GlobalV.GlobServerName, x)
            INI_WriteValueToFile("Server", "Lobbyname", GlobalV.GlobServerLobbyName, x)
            INI_WriteValueToFile("Server", "PID", GlobalV.GlobServerPId, x)
            INI_WriteValueToFile("Server", "TCP", GlobalV.GlobServerTCP, x)
            INI_WriteValueToFile("Server", "UDP", GlobalV.GlobServerUDP, x)

            'u/ Neu für Enty.list und BoP
            INI_WriteValueToFile("Eliste", "EntryList", GlobalV.GlobLastEListe, x)
            INI_WriteValueToFile("Eliste", "LastElisteaktiv", GlobalV.GlobLastEListeAktiv, x)
            INI_WriteValueToFile("BopListe", "BoPListe", GlobalV.GlobBoPListe, x)
            INI_WriteValueToFile("BopListe", "LastBoPListeAktiv", GlobalV.GlobLastBoPListeAktiv, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniServRenameSave ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Reads Server.ini of the named setting into the same globals that IniServRenameSave writes.
    ''' Text keys fall back to "", TCP and UDP fall back to "NA", and the two active flags fall back
    ''' to False. The PID is read as text first and converted only at the end.
    ''' </summary>
    Public Sub IniServRenameRead(ByVal IniName As String)
        Try
            Dim x As String = GlobalV.GlobSettingPfad & "\" & IniName & "\Server.ini"
            Dim o As String

            Dim RenameAktiv As Boolean = INI_ReadValueFromFile("Server", "RenameAktiv", False, x)
            ' o is kept as text so the empty case can be handled before any numeric conversion.
            o = INI_ReadValueFromFile("Server", "PID", "", x)
            GlobalV.GlobServerName = INI_ReadValueFromFile("Server", "Servername", "", x)
            GlobalV.GlobServerLobbyName = INI_ReadValueFromFile("Server", "Lobbyname", "", x)

            'u/ Neu für Enty.list und BoP
            GlobalV.GlobLastEListe = INI_ReadValueFromFile("Eliste", "EntryList", "", x)
            GlobalV.GlobLastEListeAktiv = INI_ReadValueFromFile("Eliste", "LastElisteaktiv", False, x)
            GlobalV.GlobBoPListe = INI_ReadValueFromFile("BopListe", "BoPListe", "", x)
            GlobalV.GlobLastBoPListeAktiv = INI_ReadValueFromFile("BopListe", "LastBoPListeAktiv", False, x)

            GlobalV.GlobServerTCP = INI_ReadValueFromFile("Server", "TCP", "NA", x)
            GlobalV.GlobServerUDP = INI_ReadValueFromFile("Server", "UDP", "NA", x)

            ' A missing PID key returns "", which gives 0, and "4120" gives 4120. Non-numeric text
            ' makes CInt throw, and the message then includes ex.Message. By that point every
            ' other global has already been assigned.
            If o = "" Then
                GlobalV.GlobServerPId = 0
            Else
                GlobalV.GlobServerPId = CInt(o)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniServRenameRead " & ex.Message, "ACC-ServerManager")
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors IniServRenameSave for the GlobAutoSt globals, writing the same sections and keys, so
    ''' both sets of globals share one file layout per setting folder.
    ''' </summary>
    Public Sub IniAutoStServRenameSave(ByVal IniNameSave As String)
        Try
            Dim x As String = GlobalV.GlobSettingPfad & "\" & IniNameSave & "\Server.ini"
            INI_WriteValueToFile("Server", "PID", GlobalV.GlobAutoStServerPId, x)
            INI_WriteValueToFile("Server", "Servername", GlobalV.GlobAutoStServerName, x)
            INI_WriteValueToFile("Server", "Lobbyname", GlobalV.GlobAutoStServerLobbyName, x)
            INI_WriteValueToFile("Server", "TCP", GlobalV.GlobAutoStServerTCP, x)
            INI_WriteValueToFile("Server", "UDP", GlobalV.GlobAutoStServerUDP, x)

            'u/ Neu für Enty.list und BoP
            INI_WriteValueToFile("Eliste", "EntryList", GlobalV.GlobAutoStLastEListe, x)
            INI_WriteValueToFile("Eliste", "LastElisteaktiv", GlobalV.GlobAutoStLastEListeAktiv, x)
            INI_WriteValueToFile("BopListe", "BoPListe", GlobalV.GlobAutoStBoPListe, x)
            INI_WriteValueToFile("BopListe", "LastBoPListeAktiv", GlobalV.GlobAutoStLastBoPListeAktiv, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniServRenameSave ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors IniServRenameRead, filling the GlobAutoSt globals with the same fallbacks and the
    ''' same rule that an empty PID becomes 0.
    ''' </summary>
    Public Sub IniAutoServStRenameRead(ByVal IniName As String)
        Try
            Dim x As String = GlobalV.GlobSettingPfad & "\" & IniName & "\Server.ini"
            Dim o As String

            Dim RenameAktiv As Boolean = INI_ReadValueFromFile("Server", "RenameAktiv", False, x)
            o = INI_ReadValueFromFile("Server", "PID", "", x)
            GlobalV.GlobAutoStServerName = INI_ReadValueFromFile("Server", "Servername", "", x)
            GlobalV.GlobAutoStServerLobbyName = INI_ReadValueFromFile("Server", "Lobbyname", "", x)

            'u/ Neu für Enty.list und BoP
            GlobalV.GlobAutoStLastEListe = INI_ReadValueFromFile("Eliste", "EntryList", "", x)
            GlobalV.GlobAutoStLastEListeAktiv = INI_ReadValueFromFile("Eliste", "LastElisteaktiv", False, x)
            GlobalV.GlobAutoStBoPListe = INI_ReadValueFromFile("BopListe", "BoPListe", "", x)
            GlobalV.GlobAutoStLastBoPListeAktiv = INI_ReadValueFromFile("BopListe", "LastBoPListeAktiv", False, x)

            GlobalV.GlobAutoStServerTCP = INI_ReadValueFromFile("Server", "TCP", "NA", x)
            GlobalV.GlobAutoStServerUDP = INI_ReadValueFromFile("Server", "UDP", "NA", x)

            If o = "" Then
                GlobalV.GlobAutoStServerPId = 0
            Else
                GlobalV.GlobAutoStServerPId = CInt(o)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniServRenameRead " & ex.Message, "ACC-ServerManager")
        End Try
    End Sub


    ''' <summary>
    ''' Returns the PID stored in the named setting's Server.ini. As a side effect it refreshes the
    ''' server name, lobby name, TCP and UDP globals, with "NA" as their fallback. The numeric
    ''' default 0 becomes the text "0", so a missing key yields 0. The string is converted to
    ''' Integer at the Return, which sits outside the Try. If the read threw, Pid was never assigned
    ''' and Nothing converts to 0; stored non-numeric text throws there and reaches the caller.
    ''' </summary>
    Public Function PIDRead(SSettingName As String) As Integer
        Dim x As String = GlobalV.GlobSettingPfad & "\" & SSettingName & "\Server.ini"
        Dim Pid As String
        Try
            Pid = INI_ReadValueFromFile("Server", "PID", 0, x)

            GlobalV.GlobServerName = INI_ReadValueFromFile("Server", "Servername", "NA", x)
            GlobalV.GlobServerLobbyName = INI_ReadValueFromFile("Server", "Lobbyname", "NA", x)
            GlobalV.GlobServerTCP = INI_ReadValueFromFile("Server", "TCP", "NA", x)
            GlobalV.GlobServerUDP = INI_ReadValueFromFile("Server", "UDP", "NA", x)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "PIDRead " & ex.Message, "ACC-ServerManager")
        End Try
        Return Pid
    End Function

    ''' <summary>
    ''' Writes SPID under [Server] PID of the named setting's Server.ini, where the Integer reaches
    ''' the file as its decimal text.
    ''' </summary>
    Public Function PIDSave(SSettingName As String, SPID As Integer) As String
        Dim Ret As String
        Dim x As String = GlobalV.GlobSettingPfad & "\" & SSettingName & "\Server.ini"
        Try
            INI_WriteValueToFile("Server", "PID", SPID, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "PIDRead " & ex.Message, "ACC-ServerManager")
        End Try
        Return Ret
    End Function

    ''' <summary>
    ''' Saves the evaluation choices from Form_Auswertung. Each Select Case True takes the first
    ''' checked radio button in the order listed, so w6 becomes 1 to 3 and w1 becomes 1 to 5. If
    ''' none is checked, the variable keeps its initial 0, and "0" is written. The five numeric
    ''' fields are stored as Cup1 to Cup5.
    ''' </summary>
    Public Sub IniSaveLigaAusw()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim w1 As Integer
            Dim w2 As Integer
            Dim w6 As Integer

            Select Case True
                Case Form_Auswertung.RBut_Filter1.Checked
                    w6 = 1
                Case Form_Auswertung.RBut_Filter2.Checked
                    w6 = 2
                Case Form_Auswertung.RBut_Filter3.Checked
                    w6 = 3
            End Select
            Select Case True
                Case Form_Auswertung.Rbtn_QResult1.Checked
                    w1 = 1
                Case Form_Auswertung.Rbtn_QResult2.Checked
                    w1 = 2
                Case Form_Auswertung.Rbtn_QResult3.Checked
                    w1 = 3
                Case Form_Auswertung.Rbtn_QResult4.Checked
                    w1 = 4
                Case Form_Auswertung.Rbtn_QResult5.Checked
                    w1 = 5
            End Select

            ' NumericUpDown.Value is a Decimal, and assigning it to an Integer rounds to the
            ' nearest whole number, with halves going to the even neighbour: 2.5 gives 2 and 3.5
            ' gives 4.
            Dim u1 As Integer = Form_Auswertung.Num_TimePRO.Value
            Dim u2 As Integer = Form_Auswertung.Num_TimeProAM.Value
            Dim u3 As Integer = Form_Auswertung.Num_TimeAM.Value
            Dim u4 As Integer = Form_Auswertung.Num_TimeSilver.Value
            Dim u5 As Integer = Form_Auswertung.Num_TimeNational.Value

            INI_WriteValueToFile("Auswertung", "QFilter", w6, x)
            INI_WriteValueToFile("Auswertung", "QRennen", w1, x)
            INI_WriteValueToFile("Auswertung", "Cup1", u1, x)
            INI_WriteValueToFile("Auswertung", "Cup2", u2, x)
            INI_WriteValueToFile("Auswertung", "Cup3", u3, x)
            INI_WriteValueToFile("Auswertung", "Cup4", u4, x)
            INI_WriteValueToFile("Auswertung", "Cup5", u5, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveLigaAusw ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the same keys back, with fallbacks of "3" for QFilter, "1" for QRennen and "0" for
    ''' each Cup. Only values 1 to 3 and 1 to 5 select a radio button. Any other stored number,
    ''' including the 0 written when nothing was checked, leaves the current selection alone.
    ''' </summary>
    Public Sub IniLoadLigaAusw()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim w1 As Integer
            Dim w2 As Integer
            Dim w6 As Integer
            ' Assigning the returned text to an Integer converts it implicitly, so a non-numeric
            ' value throws here and nothing on the form changes.
            w6 = INI_ReadValueFromFile("Auswertung", "QFilter", "3", x)
            w2 = INI_ReadValueFromFile("Auswertung", "QRennen", "1", x)
            Dim u1 As Integer = CInt(INI_ReadValueFromFile("Auswertung", "Cup1", "0", x))
            Dim u2 As Integer = CInt(INI_ReadValueFromFile("Auswertung", "Cup2", "0", x))
            Dim u3 As Integer = CInt(INI_ReadValueFromFile("Auswertung", "Cup3", "0", x))
            Dim u4 As Integer = CInt(INI_ReadValueFromFile("Auswertung", "Cup4", "0", x))
            Dim u5 As Integer = CInt(INI_ReadValueFromFile("Auswertung", "Cup5", "0", x))

            Select Case w6
                Case 1
                    Form_Auswertung.RBut_Filter1.Checked = True
                Case 2
                    Form_Auswertung.RBut_Filter2.Checked = True
                Case 3
                    Form_Auswertung.RBut_Filter3.Checked = True
            End Select

            Select Case w2
                Case 1
                    Form_Auswertung.Rbtn_QResult1.Checked = True
                Case 2
                    Form_Auswertung.Rbtn_QResult2.Checked = True
                Case 3
                    Form_Auswertung.Rbtn_QResult3.Checked = True
                Case 4
                    Form_Auswertung.Rbtn_QResult4.Checked = True
                Case 5
                    Form_Auswertung.Rbtn_QResult5.Checked = True
            End Select

            ' A NumericUpDown throws when a value lies outside its Minimum to Maximum range, and
            ' the catch then skips the remaining assignments.
            Form_Auswertung.Num_TimePRO.Value = u1
            Form_Auswertung.Num_TimeProAM.Value = u2
            Form_Auswertung.Num_TimeAM.Value = u3
            Form_Auswertung.Num_TimeSilver.Value = u4
            Form_Auswertung.Num_TimeNational.Value = u5


        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveLigaAusw ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the two flags as "ON"/"OFF" text rather than True/False. IniReadServerAutostart and
    ''' IniReadServerAutostartKeepAlive compare against exactly these spellings.
    ''' </summary>
    Public Sub IniSaveServerAutostart()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            If GlobalV.GlobServAutostart = True Then
                INI_WriteValueToFile("Server", "AutoStart", "ON", x)
            ElseIf GlobalV.GlobServAutostart = False Then
                INI_WriteValueToFile("Server", "AutoStart", "OFF", x)
            End If

            If GlobalV.GlobServAutostartKeepAlive = True Then
                INI_WriteValueToFile("Server", "KeepAlive", "ON", x)
            ElseIf GlobalV.GlobServAutostartKeepAlive = False Then
                INI_WriteValueToFile("Server", "KeepAlive", "OFF", x)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveServerAutostart ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Reads AutoStart and KeepAlive with "OFF" as the fallback. Each global is set only when the
    ''' text matches "ON" or "OFF"; any other text leaves the global unchanged. The result is True
    ''' when no exception occurred, and False after the error message is shown.
    ''' </summary>
    Public Function IniReadServerAutostart() As Boolean
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            Dim w As String = INI_ReadValueFromFile("Server", "AutoStart", "OFF", x)
            Dim u As String = INI_ReadValueFromFile("Server", "KeepAlive", "OFF", x)

            If w = "ON" Then
                GlobalV.GlobServAutostart = True
            ElseIf w = "OFF" Then
                GlobalV.GlobServAutostart = False
            End If

            If u = "ON" Then
                GlobalV.GlobServAutostartKeepAlive = True
            ElseIf u = "OFF" Then
                GlobalV.GlobServAutostartKeepAlive = False
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniReadServerAutostart ", "ACC-ServerManager")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes only the KeepAlive half of what IniSaveServerAutostart writes, leaving the AutoStart
    ''' key in the file untouched.
    ''' </summary>
    Public Sub IniSaveServerAutostartKeepAlive()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"

            If GlobalV.GlobServAutostartKeepAlive = True Then
                INI_WriteValueToFile("Server", "KeepAlive", "ON", x)
            ElseIf GlobalV.GlobServAutostartKeepAlive = False Then
                INI_WriteValueToFile("Server", "KeepAlive", "OFF", x)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveServerAutostartKeepAlive ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' The KeepAlive-only counterpart of IniReadServerAutostart, with the same match rule and the
    ''' same True/False result.
    ''' </summary>
    Public Function IniReadServerAutostartKeepAlive() As Boolean
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"

            Dim u As String = INI_ReadValueFromFile("Server", "KeepAlive", "OFF", x)

            If u = "ON" Then
                GlobalV.GlobServAutostartKeepAlive = True
            ElseIf u = "OFF" Then
                GlobalV.GlobServAutostartKeepAlive = False
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniReadServerAutostart ", "ACC-ServerManager")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Persists the stop-schedule globals under [ServerAutostopp]. IniReadServerAutoStopp reads
    ''' each key back with CInt, so the values must stay numeric.
    ''' </summary>
    Public Sub IniSaveServerAutoStopp()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"
            INI_WriteValueToFile("ServerAutostopp", "Jahr", GlobalV.GlobStopptimeJahr, x)
            INI_WriteValueToFile("ServerAutostopp", "Monat", GlobalV.GlobStopptimeMonat, x)
            INI_WriteValueToFile("ServerAutostopp", "Tag", GlobalV.GlobStopptimeTag, x)
            INI_WriteValueToFile("ServerAutostopp", "Stunde", GlobalV.GlobStopptimeHour, x)
            INI_WriteValueToFile("ServerAutostopp", "Minute", GlobalV.GlobStopptimeMinute, x)
            INI_WriteValueToFile("ServerAutostopp", "Status", GlobalV.GlobStopptimeStatus, x)
            INI_WriteValueToFile("ServerAutostopp", "Wochentag", GlobalV.GlobStopptimeWochentag, x)
            INI_WriteValueToFile("ServerAutostopp", "AktivArt", GlobalV.GlobStopptimeAktivArt, x)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveServerAutoStopp ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Each fallback is an Integer passed where text is expected, so it becomes its decimal text,
    ''' and CInt turns the result back into a number. Non-numeric file content makes CInt throw, and
    ''' the globals from that key onward keep their previous values.
    ''' </summary>
    Public Sub IniReadServerAutoStopp()
        Try
            Dim x As String = GlobalV.GlobPfad & "\accmanager.ini"

            GlobalV.GlobStopptimeJahr = CInt(INI_ReadValueFromFile("ServerAutostopp", "Jahr", CInt(2023), x))
            GlobalV.GlobStopptimeMonat = CInt(INI_ReadValueFromFile("ServerAutostopp", "Monat", CInt(1), x))
            GlobalV.GlobStopptimeTag = CInt(INI_ReadValueFromFile("ServerAutostopp", "Tag", CInt(1), x))
            GlobalV.GlobStopptimeHour = CInt(INI_ReadValueFromFile("ServerAutostopp", "Stunde", CInt(0), x))
            GlobalV.GlobStopptimeMinute = CInt(INI_ReadValueFromFile("ServerAutostopp", "Minute", CInt(0), x))
            GlobalV.GlobStopptimeStatus = CInt(INI_ReadValueFromFile("ServerAutostopp", "Status", CInt(0), x))
            GlobalV.GlobStopptimeWochentag = CInt(INI_ReadValueFromFile("ServerAutostopp", "Wochentag", CInt(0), x))
            GlobalV.GlobStopptimeAktivArt = CInt(INI_ReadValueFromFile("ServerAutostopp", "AktivArt", CInt(0), x))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniReadServerAutoStopp ", "ACC-ServerManager")
        End Try
    End Sub

End Module
End Namespace
