' Stores the application's options in accmanager.ini in the folder held by GlobPfad, and
' per-setting server data in Server.ini and Session.ini under GlobSettingPfad\<setting name>,
' using two kernel32 profile-string calls wrapped by INI_ReadValueFromFile and
' INI_WriteValueToFile. Each Load routine reads keys with a fallback default, converts them with
' CBool, CInt or a date parser, and pushes them into shared Glob* variables and into controls on
' Form_Optionen, Form_Server or Form_Auswertung; each Save routine does the reverse. A Save
' routine and its Load routine must use the same section, key and array index, or a written value
' is not found again. Each Load and Save routine catches any exception, shows a resource error
' text followed by its own name, and stops at the failing step, so keys after that step are
' neither read nor written.
Imports System.IO

Namespace AccServerManagerV4
Module InI


    ''' <summary>
    ''' MODUL-SEKTION - INI FILE
    ''' 
    ''' Das Modul für INI's
    ''' 
    ''' + Key suchen
    ''' + Key speichern
    ''' + INI Laden
    ''' + INI Speichern
    '''  
    ''' </summary>


#Region "Modul Key"
    '[BEGIN FUNCTION/SUB]
    '+---------------------------------------------------------------------------------------------
    '| INI--PRIVATE FUNCTIONS
    '+---------------------------------------------------------------------------------------------
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Both declarations use the ANSI entry points, so strings are converted to the system code
    ''' page on the way in and out. The write call creates the file and the section when they are
    ''' absent, and returns nonzero on success and zero on failure.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

#End Region

#Region "Value Read/Write"
    '+---------------------------------------------------------------------------------------------
    '+ Purpose: READ VALUE FROM THE FILE
    '+---------------------------------------------------------------------------------------------
    Public Function INI_ReadValueFromFile(strSection As String, strKey As String, strDefault As String, strFile As String) As String
        ' Reads one key. When the section, the key or the file is missing, the API copies
        ' strDefault instead, so callers get their default without a separate existence check.
        Dim strTemp As String
        Dim lngRet As Integer

        ' The API writes into this preallocated buffer. A ByVal String in a Declare is passed as a
        ' writable ANSI buffer and copied back, so it must be sized before the call. Values longer
        ' than 1023 characters are cut off, because one slot holds the terminating null.
        strTemp = Space$(1024)

        ' lngRet is the number of characters copied, not counting the null. Left$ keeps only that
        ' many and drops the buffer's trailing spaces; for example, the stored value DE gives
        ' lngRet 2 and returns DE.
        lngRet = GetPrivateProfileString(strSection, strKey, strDefault, strTemp, Len(strTemp), strFile)
        Return (Left$(strTemp, lngRet))

    End Function

    '+---------------------------------------------------------------------------------------------
    '+ Purpose: WRITE VALUE TO THE FILE
    '+---------------------------------------------------------------------------------------------
    Public Function INI_WriteValueToFile(strSection As String, strKey As String, strValue As String, strFile As String) As Boolean

        Dim lngRet As Integer

        ' A nonzero API result means the write succeeded, and the function then returns True. The
        ' Save routines in this module discard this result.
        lngRet = WritePrivateProfileString(strSection, strKey, strValue, strFile)

        Return (lngRet <> 0)
    End Function
#End Region


#Region "INIIniLaden"

    Public Sub iniLangLoad()
        Dim Inidatei As String

        Try
            ' Reads only the language key and falls back to DE when the key or the file is
            ' missing. IniLoadOptionen reads the same key again.
            Inidatei = GlobPfad & "\accmanager.ini"
            GlobLanguage = INI_ReadValueFromFile("Configuration", "Language", "DE", Inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "iniLangLoad ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniLoadOptionen()
        Dim inidatei As String
        Dim Lset As String
        Try
            ' This resource text is the fallback for LastSetting when that key is absent.
            Lset = My.Resources.Resources_Lang.BasisSetting
            ' The file path is built from GlobPfad before GlobPfad itself is reloaded below. A
            ' different stored GlobPfad therefore only changes the file location for later calls.
            inidatei = GlobPfad & "\accmanager.ini"

            ' The current GlobPfad is the default, so a missing key leaves it unchanged.
            GlobPfad = INI_ReadValueFromFile("Configuration", "GlobPfad", GlobPfad, inidatei)
            GlobSettingPfad = INI_ReadValueFromFile("Configuration", "SettingPfad", "", inidatei)
            GlobAccServerPfad = INI_ReadValueFromFile("Configuration", "AccServerPfad", "", inidatei)
            ' CBool accepts True/False text, as written by CStr of a Boolean, and numeric text.
            ' Any other text throws, jumps to the Catch and leaves the remaining globals unread.
            GlobUseFTP = CBool(INI_ReadValueFromFile("Configuration", "UseFtp", "False", inidatei))

            GlobLoadLastSetting = CBool(INI_ReadValueFromFile("Setting", "LoadLastSetting", "False", inidatei))
            GlobToolTipSet = CBool(INI_ReadValueFromFile("Setting", "ToolTipSet", "True", inidatei))
            GlobAutoUpdate = CBool(INI_ReadValueFromFile("Update", "AutoUpdate", "True", inidatei))

            GlobLanguage = INI_ReadValueFromFile("Configuration", "Language", "DE", inidatei)

            ' CInt of non-numeric text also throws; a missing key gives 0.
            GlobABereich = CInt(INI_ReadValueFromFile("Arbeitsbereich", "Bereich", CStr(0), inidatei))

            GlobLastSetting = INI_ReadValueFromFile("Setting", "LastSetting", Lset, inidatei)

            GlobPDBUpdate = CBool(INI_ReadValueFromFile("Configuration", "PUpdate", "True", inidatei))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoad ", "ACC-ServerManager")
        End Try
    End Sub

#End Region


#Region "INIIniSch"
    Public Sub IniSaveOptionen()
        Dim inidatei As String
        Try

            inidatei = GlobPfad & "\accmanager.ini"

            ' inidatei was built from the old GlobPfad above. The new folder path from the form is
            ' therefore written into the file at the old location.
            GlobPfad = Form_Optionen.txt_grundpfad.Text
            GlobSettingPfad = Form_Optionen.txt_pfadsettings.Text
            GlobAccServerPfad = Form_Optionen.txt_pfadaccserver.Text
            GlobUseFTP = Form_Optionen.Chb_FTP.Checked
            GlobLoadLastSetting = Form_Optionen.ChB_lastSetting.Checked
            GlobAutoUpdate = Form_Optionen.ChB_autoUpdateSuche.Checked
            GlobToolTipSet = Form_Optionen.Chb_Tooltipp.Checked
            GlobPDBUpdate = Form_Optionen.Chb_PUpdate.Checked

            ' CStr of a Boolean gives True or False, which the loaders turn back with CBool.
            ' Language and Bereich are not taken from the form; they are saved from whatever the
            ' globals currently hold.
            INI_WriteValueToFile("Configuration", "GlobPfad", GlobPfad, inidatei)
            INI_WriteValueToFile("Configuration", "SettingPfad", GlobSettingPfad, inidatei)
            INI_WriteValueToFile("Configuration", "AccServerPfad", GlobAccServerPfad, inidatei)
            INI_WriteValueToFile("Configuration", "UseFtp", CStr(GlobUseFTP), inidatei)
            INI_WriteValueToFile("Configuration", "PUpdate", CStr(GlobPDBUpdate), inidatei)
            INI_WriteValueToFile("Configuration", "Language", GlobLanguage, inidatei)
            INI_WriteValueToFile("Arbeitsbereich", "Bereich", CStr(GlobABereich), inidatei)
            INI_WriteValueToFile("Setting", "LoadLastSetting", CStr(GlobLoadLastSetting), inidatei)
            INI_WriteValueToFile("Setting", "ToolTipSet", CStr(GlobToolTipSet), inidatei)
            INI_WriteValueToFile("Update", "AutoUpdate", CStr(GlobAutoUpdate), inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveOptionen ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniSaveServer()
        Dim inidatei As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"

            ' Only the last-used setting name is written. IniLoadOptionen reads it back as
            ' LastSetting.
            GlobLastSetting = Form_Server.txt_settings.Text

            INI_WriteValueToFile("Setting", "LastSetting", GlobLastSetting, inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveServer ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniSaveFTP()
        Dim inidatei As String
        ' An upper bound of 7 gives eight slots, indexes 0 to 7, in the same order that iniLoadFTP
        ' uses for GlobFTParry.
        Dim sGlobFTParry(7) As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"

            sGlobFTParry(0) = Form_Optionen.Txt_FtpBenutzerName.Text
            ' The password goes through ToBase64 before it is written and through FromBase64 in
            ' iniLoadFTP when it is read; both sides must stay matched.
            sGlobFTParry(1) = ToBase64(Form_Optionen.Txt_FtpPasswort.Text)
            sGlobFTParry(2) = Form_Optionen.Txt_FtpServerAdresse.Text
            sGlobFTParry(3) = Form_Optionen.Txt_FtpServerV_accs.Text
            sGlobFTParry(4) = Form_Optionen.Txt_FtpServerV_cfg.Text
            sGlobFTParry(5) = Form_Optionen.Txt_FtpServerV_result.Text
            sGlobFTParry(6) = Form_Optionen.Txt_FtpServerV_car.Text
            sGlobFTParry(7) = Form_Optionen.Txt_FtpServerPort.Text

            ' The keys in section FTP mirror iniLoadFTP one for one. Renaming a key on only one
            ' side makes that value load as empty.
            INI_WriteValueToFile("FTP", "Benutzer", sGlobFTParry(0), inidatei)
            INI_WriteValueToFile("FTP", "Passwort", sGlobFTParry(1), inidatei)
            INI_WriteValueToFile("FTP", "Serveradr", sGlobFTParry(2), inidatei)
            INI_WriteValueToFile("FTP", "DirAccs", sGlobFTParry(3), inidatei)
            INI_WriteValueToFile("FTP", "DirCfg", sGlobFTParry(4), inidatei)
            INI_WriteValueToFile("FTP", "DirResult", sGlobFTParry(5), inidatei)
            INI_WriteValueToFile("FTP", "DirCar", sGlobFTParry(6), inidatei)
            INI_WriteValueToFile("FTP", "Port", sGlobFTParry(7), inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTP ", "ACC-ServerManager")
        End Try
    End Sub
    Sub iniLoadFTP()
        Dim inidatei As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"

            ' GlobFTParry is filled first and then copied to the option form, so the values stay
            ' in the shared array after this call. Missing keys give empty strings.
            GlobFTParry(0) = CStr(INI_ReadValueFromFile("FTP", "Benutzer", "", inidatei))
            ' If FromBase64 throws, no form field is set and the later array slots keep their
            ' previous values.
            GlobFTParry(1) = FromBase64(INI_ReadValueFromFile("FTP", "Passwort", "", inidatei))
            GlobFTParry(2) = CStr(INI_ReadValueFromFile("FTP", "Serveradr", "", inidatei))
            GlobFTParry(3) = CStr(INI_ReadValueFromFile("FTP", "DirAccs", "", inidatei))
            GlobFTParry(4) = CStr(INI_ReadValueFromFile("FTP", "DirCfg", "", inidatei))
            GlobFTParry(5) = CStr(INI_ReadValueFromFile("FTP", "DirResult", "", inidatei))
            GlobFTParry(6) = CStr(INI_ReadValueFromFile("FTP", "DirCar", "", inidatei))
            GlobFTParry(7) = CStr(INI_ReadValueFromFile("FTP", "Port", "", inidatei))

            Form_Optionen.Txt_FtpBenutzerName.Text = GlobFTParry(0)
            Form_Optionen.Txt_FtpPasswort.Text = GlobFTParry(1)
            Form_Optionen.Txt_FtpServerAdresse.Text = GlobFTParry(2)
            Form_Optionen.Txt_FtpServerV_accs.Text = GlobFTParry(3)
            Form_Optionen.Txt_FtpServerV_cfg.Text = GlobFTParry(4)
            Form_Optionen.Txt_FtpServerV_result.Text = GlobFTParry(5)
            Form_Optionen.Txt_FtpServerV_car.Text = GlobFTParry(6)
            Form_Optionen.Txt_FtpServerPort.Text = GlobFTParry(7)

            ' UseFtp is read here as well as in IniLoadOptionen. The default CStr(False) is the
            ' text False.
            GlobUseFTP = CBool(INI_ReadValueFromFile("Configuration", "UseFtp", CStr(False), inidatei))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "iniLoadFTP ", "ACC-ServerManager")
        End Try

    End Sub

    Sub IniSaveFTPUpload()
        Dim inidatei As String
        ' Ten slots, indexes 0 to 9, in the same index-to-key order that IniLoadFTPUpload uses.
        Dim ArrIni(9) As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"
            ArrIni(0) = CStr(Form_Server.Chb_Accs.Checked)
            ArrIni(1) = CStr(Form_Server.Chb_Config.Checked)
            ArrIni(2) = CStr(Form_Server.Chb_Settings.Checked)
            ArrIni(3) = CStr(Form_Server.Chb_Events.Checked)
            ArrIni(4) = CStr(Form_Server.Chb_Entry.Checked)
            ' Index 5 holds the upload master switch, which the loader copies into
            ' GlobFtpUploadMain.
            ArrIni(5) = CStr(Form_Server.Chb_FTPUploadaktiv.Checked)
            ArrIni(6) = CStr(Form_Server.Chb_EventRules.Checked)
            ArrIni(7) = CStr(Form_Server.Chb_BopListe.Checked)
            ArrIni(8) = CStr(Form_Server.Chb_Cars.Checked)
            ArrIni(9) = CStr(Form_Server.Chb_AssistR.Checked)
            INI_WriteValueToFile("FTPUpload", "FileAccs", ArrIni(0), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileConfig", ArrIni(1), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileSettings", ArrIni(2), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileEvents", ArrIni(3), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileEntry", ArrIni(4), inidatei)
            INI_WriteValueToFile("FTPUpload", "FTPUploadaktiv", ArrIni(5), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileEventsRules", ArrIni(6), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileBopListe", ArrIni(7), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileCarsFiles", ArrIni(8), inidatei)
            INI_WriteValueToFile("FTPUpload", "FileAssistRules", ArrIni(9), inidatei)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTPUpload ", "ACC-ServerManager")
        End Try

    End Sub

    Sub IniSaveFTPDownload()
        Dim inidatei As String
        Dim ArrIni(2) As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"
            ' Index 0 is the download master switch, which IniLoadFTPDownload mirrors into
            ' GlobFtpDownloadMain.
            ArrIni(0) = CStr(Form_Server.Chb_FTPDownloadaktiv.Checked)
            ArrIni(1) = CStr(Form_Server.Chb_FtpLeaderBoard.Checked)
            ArrIni(2) = CStr(Form_Server.Chb_FtpDelLeaderboard.Checked)

            INI_WriteValueToFile("FTPDownload", "FTPDownloadaktiv", ArrIni(0), inidatei)
            INI_WriteValueToFile("FTPDownload", "FtpLeaderBoard", ArrIni(1), inidatei)
            INI_WriteValueToFile("FTPDownload", "FtpDelLeaderboard", ArrIni(2), inidatei)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveFTPDownload ", "ACC-ServerManager")
        End Try
    End Sub

    Sub IniLoadFTPUpload()
        Dim inidatei As String
        Dim ArrIni(9) As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"
            ' Every key defaults to False, so a file without an FTPUpload section unchecks all the
            ' boxes.
            ArrIni(0) = CStr(INI_ReadValueFromFile("FTPUpload", "FileAccs", "False", inidatei))
            ArrIni(1) = CStr(INI_ReadValueFromFile("FTPUpload", "FileConfig", "False", inidatei))
            ArrIni(2) = CStr(INI_ReadValueFromFile("FTPUpload", "FileSettings", "False", inidatei))
            ArrIni(3) = CStr(INI_ReadValueFromFile("FTPUpload", "FileEvents", "False", inidatei))
            ArrIni(4) = CStr(INI_ReadValueFromFile("FTPUpload", "FileEntry", "False", inidatei))
            ArrIni(5) = CStr(INI_ReadValueFromFile("FTPUpload", "FTPUploadaktiv", "False", inidatei))
            ArrIni(6) = CStr(INI_ReadValueFromFile("FTPUpload", "FileEventsRules", "False", inidatei))
            ArrIni(7) = CStr(INI_ReadValueFromFile("FTPUpload", "FileBopListe", "False", inidatei))
            ArrIni(8) = CStr(INI_ReadValueFromFile("FTPUpload", "FileCarsFiles", "False", inidatei))
            ArrIni(9) = CStr(INI_ReadValueFromFile("FTPUpload", "FileAssistRules", "False", inidatei))

            ' The global is set from the same parsed flag as Chb_FTPUploadaktiv. It is assigned
            ' first, so it is already updated if a later CBool throws.
            If CBool(ArrIni(5)) = True Then GlobFtpUploadMain = True Else GlobFtpUploadMain = False

            ' Changing Checked raises CheckedChanged when the value differs, so any handlers on
            ' these boxes run during the load.
            Form_Server.Chb_Accs.Checked = CBool(ArrIni(0))
            Form_Server.Chb_Config.Checked = CBool(ArrIni(1))
            Form_Server.Chb_Settings.Checked = CBool(ArrIni(2))
            Form_Server.Chb_Events.Checked = CBool(ArrIni(3))
            Form_Server.Chb_Entry.Checked = CBool(ArrIni(4))
            Form_Server.Chb_FTPUploadaktiv.Checked = CBool(ArrIni(5))
            Form_Server.Chb_EventRules.Checked = CBool(ArrIni(6))
            Form_Server.Chb_BopListe.Checked = CBool(ArrIni(7))
            Form_Server.Chb_Cars.Checked = CBool(ArrIni(8))
            Form_Server.Chb_AssistR.Checked = CBool(ArrIni(9))


        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoadFTPUpload ", "ACC-ServerManager")
        End Try

    End Sub
    Sub IniLoadFTPDownload()
        Dim inidatei As String
        Dim ArrIni(2) As String
        Try
            inidatei = GlobPfad & "\accmanager.ini"
            ' Missing keys default to False, which leaves downloading switched off.
            ArrIni(0) = CStr(INI_ReadValueFromFile("FTPDownload", "FTPDownloadaktiv", "False", inidatei))
            ArrIni(1) = CStr(INI_ReadValueFromFile("FTPDownload", "FtpLeaderBoard", "False", inidatei))
            ArrIni(2) = CStr(INI_ReadValueFromFile("FTPDownload", "FtpDelLeaderboard", "False", inidatei))

            ' GlobFtpDownloadMain follows the parsed master flag and is set before any checkbox
            ' changes.
            If CBool(ArrIni(0)) = True Then GlobFtpDownloadMain = True Else GlobFtpDownloadMain = False

            Form_Server.Chb_FTPDownloadaktiv.Checked = CBool(ArrIni(0))
            Form_Server.Chb_FtpLeaderBoard.Checked = CBool(ArrIni(1))
            Form_Server.Chb_FtpDelLeaderboard.Checked = CBool(ArrIni(2))

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoadFTPDownload ", "ACC-ServerManager")
        End Try

    End Sub

    Sub IniSessionread(ByVal IniSettingName As String)
        Dim inidateiSession As String
        Dim SessionCount As Integer
        Try
            ' The file is per setting: the name Race1 gives GlobSettingPfad & \Race1\Session.ini.
            inidateiSession = GlobSettingPfad & "\" & IniSettingName & "\" & "Session.ini"
            For SessionCount = 0 To 2 Step 1

            Next
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniSessionread ", "ACC-ServerManager")
        End Try


    End Sub

    Sub IniSessionSave(ByVal IniSettingNameSave As String)
        Dim inidateiSession As String
        Dim SessionCount As Integer
        Try
            ' Uses the same per-setting Session.ini path scheme as IniSessionread.
            inidateiSession = GlobSettingPfad & "\" & IniSettingNameSave & "\" & "Session.ini"

            ' Writes the fixed count 3 under section Count.
            INI_WriteValueToFile("Count", "SessionCountSave", "3", inidateiSession)

            For SessionCount = 0 To 2 Step 1

            Next

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSessionSave ", "ACC-ServerManager")
        End Try


    End Sub
    Sub IniSavePIDAutoStart(ByVal SettingName As String)
        Dim inidatei As String
        Dim IPid As String
        Try
            ' Server.ini sits in the setting's own folder, so each setting keeps its own PID.
            ' IniServRenameRead reads this key back into GlobServerPId.
            inidatei = GlobSettingPfad & "\" & SettingName & "\" & "Server.ini"

            ' CStr of the Integer PID, so 4120 becomes the text 4120.
            IPid = CStr(GlobServerPId)

            INI_WriteValueToFile("Server", "PID", IPid, inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSavePIDAutoStart ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniServRenameSave(ByVal IniNameSave As String)
        Dim inidatei As String
        Dim IPid As String
        Dim tstart As Date
        Dim tstop As Date
        Try
            inidatei = GlobSettingPfad & "\" & IniNameSave & "\" & "Server.ini"

            IPid = CStr(GlobServerPId)
            ' CStr of a Date below uses the current culture's format. IniServRenameRead passes the
            ' stored text to DateParsing.
            tstart = CDate(Form_Server.DTPick_DayStart.Value)
            tstop = CDate(Form_Server.DTPick_DayStopp.Value)
            ' The form values are copied into the globals first and then written from them, so
            ' after a successful call the globals and the file agree.
            GlobLastEListe = Form_Server.txt_Eingangsliste.Text
            GlobLastEListeAktiv = Form_Server.Chb_EListeaktiv.Checked
            GlobBoPListe = Form_Server.txt_BoPListe.Text
            GlobLastBoPListeAktiv = Form_Server.Chb_BoPAktiv.Checked

            INI_WriteValueToFile("Server", "PID", IPid, inidatei)
            INI_WriteValueToFile("Server", "Start", CStr(tstart), inidatei)
            INI_WriteValueToFile("Server", "Stopp", CStr(tstop), inidatei)
            INI_WriteValueToFile("Eliste", "EntryList", GlobLastEListe, inidatei)
            INI_WriteValueToFile("Eliste", "LastElisteaktiv", CStr(GlobLastEListeAktiv), inidatei)
            INI_WriteValueToFile("BopListe", "BoPListe", GlobBoPListe, inidatei)
            INI_WriteValueToFile("BopListe", "LastBoPListeAktiv", CStr(GlobLastBoPListeAktiv), inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniServRenameSave ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniServRenameRead(ByVal IniName As String)
        Dim inidatei As String
        Dim sName As String
        Dim bactive As Boolean
        Dim IPid As String
        Dim tstart As Date
        Dim tstop As Date
        Try
            ' Same per-setting Server.ini path that IniServRenameSave and IniSavePIDAutoStart
            ' write to.
            inidatei = GlobSettingPfad & "\" & IniName & "\" & "Server.ini"
            sName = INI_ReadValueFromFile("Server", "Servername", "", inidatei)
            bactive = CBool(INI_ReadValueFromFile("Server", "RenameAktiv", "False", inidatei))

            ' The PID stays a string until the end, so an empty value can map to 0 instead of
            ' failing in CInt.
            IPid = INI_ReadValueFromFile("Server", "PID", "", inidatei)
            ' When Start or Stopp is missing, the default is the current time as text, so the
            ' pickers show the present time.
            tstart = DateParsing(INI_ReadValueFromFile("Server", "Start", CStr(Date.Now), inidatei), "")
            tstop = DateParsing(INI_ReadValueFromFile("Server", "Stopp", CStr(Date.Now), inidatei), "")
            GlobLastEListe = INI_ReadValueFromFile("Eliste", "EntryList", "", inidatei)
            GlobLastEListeAktiv = CBool(INI_ReadValueFromFile("Eliste", "LastElisteaktiv", "False", inidatei))
            GlobBoPListe = INI_ReadValueFromFile("BopListe", "BoPListe", "", inidatei)
            GlobLastBoPListeAktiv = CBool(INI_ReadValueFromFile("BopListe", "LastBoPListeAktiv", "False", inidatei))
            ' An empty PID, which a missing key produces, means 0. Any other text goes through
            ' CInt, which throws on non-numeric input.
            If IPid = "" Then GlobServerPId = 0 Else GlobServerPId = CInt(IPid)

            ' Controls are set only after every key has parsed. A failure leaves the form
            ' unchanged, although some globals may already be updated.
            Form_Server.DTPick_DayStart.Value = tstart
            Form_Server.DTPick_DayStopp.Value = tstop
            Form_Server.txt_Eingangsliste.Text = GlobLastEListe
            Form_Server.txt_BoPListe.Text = GlobBoPListe
            Form_Server.Chb_BoPAktiv.Checked = GlobLastBoPListeAktiv
            Form_Server.Chb_EListeaktiv.Checked = GlobLastEListeAktiv


        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniServRenameRead ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniSaveLigaAusw()
        Dim cBoxAushang As Integer
        Dim cBoxReglement As Integer

        Dim inidatei As String
        Dim cup1 As Integer
        Dim cup2 As Integer
        Dim cup3 As Integer
        Dim cup4 As Integer
        Dim cup5 As Integer
        Try

            inidatei = GlobPfad & "\accmanager.ini"
            ' Select Case True takes the first checked radio button in order. If none is checked,
            ' the value stays 0 and 0 is written.
            Select Case True
                Case Form_Auswertung.RBut_Filter1.Checked
                    cBoxAushang = 1
                Case Form_Auswertung.RBut_Filter2.Checked
                    cBoxAushang = 2
                Case Form_Auswertung.RBut_Filter3.Checked
                    cBoxAushang = 3

            End Select
            Select Case True
                Case Form_Auswertung.Rbtn_QResult1.Checked
                    cBoxReglement = 1
                Case Form_Auswertung.Rbtn_QResult2.Checked
                    cBoxReglement = 2
                Case Form_Auswertung.Rbtn_QResult3.Checked
                    cBoxReglement = 3
                Case Form_Auswertung.Rbtn_QResult4.Checked
                    cBoxReglement = 4
                Case Form_Auswertung.Rbtn_QResult5.Checked
                    cBoxReglement = 5
            End Select

            ' CInt rounds the Decimal Value to the nearest whole number, with halves going to
            ' even: 2.5 gives 2 and 3.5 gives 4.
            cup1 = CInt(Form_Auswertung.Num_TimePRO.Value)
            cup2 = CInt(Form_Auswertung.Num_TimeProAM.Value)
            cup3 = CInt(Form_Auswertung.Num_TimeAM.Value)
            cup4 = CInt(Form_Auswertung.Num_TimeSilver.Value)
            cup5 = CInt(Form_Auswertung.Num_TimeNational.Value)


            ' QFilter stores the button position 1 to 3 and QRennen stores 1 to 5; IniLoadLigaAusw
            ' maps them back to buttons.
            INI_WriteValueToFile("Auswertung", "QFilter", CStr(cBoxAushang), inidatei)
            INI_WriteValueToFile("Auswertung", "QRennen", CStr(cBoxReglement), inidatei)
            INI_WriteValueToFile("Auswertung", "Cup1", CStr(cup1), inidatei)
            INI_WriteValueToFile("Auswertung", "Cup2", CStr(cup2), inidatei)
            INI_WriteValueToFile("Auswertung", "Cup3", CStr(cup3), inidatei)
            INI_WriteValueToFile("Auswertung", "Cup4", CStr(cup4), inidatei)
            INI_WriteValueToFile("Auswertung", "Cup5", CStr(cup5), inidatei)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniSaveError & "IniSaveLigaAusw ", "ACC-ServerManager")
        End Try
    End Sub
    Sub IniLoadLigaAusw()
        Dim inidatei As String
        Dim cBoxAushang As Integer
        Dim cBoxReglement As Integer
        Dim cup1 As Integer
        Dim cup2 As Integer
        Dim cup3 As Integer
        Dim cup4 As Integer
        Dim cup5 As Integer
        Try
            inidatei = GlobPfad & "\accmanager.ini"

            ' When the file has no Auswertung section, the defaults select the third filter and
            ' the first result button.
            cBoxAushang = CInt(INI_ReadValueFromFile("Auswertung", "QFilter", "3", inidatei))
            cBoxReglement = CInt(INI_ReadValueFromFile("Auswertung", "QRennen", "1", inidatei))
            cup1 = CInt(INI_ReadValueFromFile("Auswertung", "Cup1", "0", inidatei))
            cup2 = CInt(INI_ReadValueFromFile("Auswertung", "Cup2", "0", inidatei))
            cup3 = CInt(INI_ReadValueFromFile("Auswertung", "Cup3", "0", inidatei))
            cup4 = CInt(INI_ReadValueFromFile("Auswertung", "Cup4", "0", inidatei))
            cup5 = CInt(INI_ReadValueFromFile("Auswertung", "Cup5", "0", inidatei))
            ' A stored value with no matching Case, such as 0, leaves the current button selection
            ' as it is.
            Select Case cBoxAushang
                Case 1
                    Form_Auswertung.RBut_Filter1.Checked = True
                Case 2
                    Form_Auswertung.RBut_Filter2.Checked = True
                Case 3
                    Form_Auswertung.RBut_Filter3.Checked = True
            End Select

            Select Case cBoxReglement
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
            ' Assigning a value outside a NumericUpDown's Minimum to Maximum range throws
            ' ArgumentOutOfRangeException, which the Catch reports. Controls set before it keep
            ' their new values.
            Form_Auswertung.Num_TimePRO.Value = cup1
            Form_Auswertung.Num_TimeProAM.Value = cup2
            Form_Auswertung.Num_TimeAM.Value = cup3
            Form_Auswertung.Num_TimeSilver.Value = cup4
            Form_Auswertung.Num_TimeNational.Value = cup5

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.IniReadError & "IniLoadLigaAusw ", "ACC-ServerManager")
        End Try
    End Sub
#End Region

End Module
End Namespace
