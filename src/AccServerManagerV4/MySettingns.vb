Imports System.Data
Imports System.Windows.Forms
Imports System.IO
Imports System.Diagnostics
Imports System.Net.Mail
Imports My.Resources

Namespace AccServerManagerV4
Module MySettingns
    Public Function SettingStartUp() As Boolean
        '=================================================================================
        'SettingStartUp
        'Basissetting in GlobSettingName setzen
        'Lastsetting in GlobSettingName setzen

        Dim DBasisSetting As String = Resources_Lang.BasisSetting
        Dim DSettingPath As String = GlobSettingPfad
        Dim DLastSetting As String = GlobLastSetting
        Dim LLastSetting As Boolean = GlobLoadLastSetting
        Dim POneSetting As String = DSettingPath & "\" & DBasisSetting
        Dim PLastSetting As String = DSettingPath & "\" & DLastSetting

        ' 1. Verzeichnis settings prüfen
        If DirAction(DSettingPath, "exist") = 0 Then
            MessageBox.Show(Resources_Lang.nosettingdir & vbLf & Resources_Lang.choicesetting, "ACC-ServerManager")
            Return False
        End If

        ' 2. Basissetting prüfen
        If DirAction(POneSetting, "exist") = 0 Then
            MessageBox.Show(Resources_Lang.nobasicsetting & vbLf & Resources_Lang.createbasicsetting, "ACC-ServerManager")
            Return False
        End If

        ' Setting für Formload laden
        ' Wenn Option LoadLastSetting = True dann letztes setting beim laden des Formulars laden
        ' Wenn Option LoadLastSetting = True und Ladung nicht erfolgreich dann Basissetting laden

        If LLastSetting Then
            If DirAction(PLastSetting, "exist") = 0 Then
                MessageBox.Show(Resources_Lang.nolastsetting & vbLf & Resources_Lang.loadbasicsetting, "ACC-ServerManager")
                GlobSettingName = DBasisSetting
                Return True
            Else
                GlobSettingName = DLastSetting
                Return True
            End If
        Else
            GlobSettingName = DBasisSetting
            Return True
        End If

    End Function

    Public Function IsSettingTrue(SettingName As String) As Boolean
        '=================================================================================
        ' Prüfen ob das Setting in globalSetting verzeichnis existiert

        Dim SettingPath As String = GlobSettingPfad
        Dim SettingDir As String = SettingPath & "\" & SettingName

        If DirAction(SettingDir, "exist") = 0 Then
            MessageBox.Show(Resources_Lang.nosetting & vbLf & Resources_Lang.changesetting, "ACC-ServerManager")
            Return False
        Else
            Return True
        End If


    End Function

    Public Sub SettingLoad(LoadSettingName As String)
        '=================================================================================
        'Prozedur Module_MySetting.SettingLoad
        'Einstellungen des in LoadSettingName übergebenen Configurations-Files im Programm settings laden

        Dim Dirpath As String = GlobSettingPfad & "\" & LoadSettingName & "\cfg\"
        Dim FilepathAdminconfig As String = Dirpath & "\configuration.json"
        Dim FilepathSettings As String = Dirpath & "\settings.json"
        Dim FilepathEventname As String = Dirpath & "\event.json"

        'Einstellungen 
        'Configuration, Settings, Customize, assistrules laden
        'This settings disidet in 4 categories and saved in different files

        If DirAction(Dirpath, "exist") = 1 Then

            ' If the Settings can not founded the Programm send a message
            If FileAction(FilepathAdminconfig, "exist") = 0 Or FileAction(FilepathSettings, "exist") = 0 Or FileAction(FilepathEventname, "exist") = 0 Then
                MessageBox.Show(Resources_Lang.settingbrak & vbLf & "Prozedur Module_InI.SettingLoad()", "ACC-ServerManager     ")
                Exit Sub
            End If

            'Here the settings loaded from mull setting files, categorized fields are beter editable by user
            Jsonconfigload(LoadSettingName)
            JsonSetttingload(LoadSettingName)
            Jsoncustomload(LoadSettingName)
            Jsonassistrulesload(LoadSettingName)

        End If

    End Sub

    Public Function SaveSettings() As Boolean
        '=================================================================================
        'SaveServerSetting
        'SettingPath, GlobSettingName über Default-Setting als Klassenvariable festlegen
        'Variablen definieren
        'Prüfen ob Eingabefelder gefüllt sind
        'Prüfen ob Verzeichnis besteht
        'Neue Kopie von Defaultverzeichnis anlegen
        'Serversetting speichern
        'config-Dateien erzeugen

        'Globale Variablen festlegen
        Dim SettingName As String = GlobSettingName
        Dim Dirpath As String = GlobSettingPfad & "\" & SettingName
        Dim cfgDirPath As String = Dirpath & "\cfg"
        Dim resultsDirPath As String = Dirpath & "\results"

        GlobSettingDir = cfgDirPath

        'Settingeingabe prüfen
        If Not SettingEingabeOK() Then
            Return False
        End If

        'Namen prüfen

        If SettingName = "" Then
            MsgBox(Resources_Lang.settingnamenoempty)
            Return False
        End If

        If DirAction(Dirpath, "exist") = 1 Then
            Dim CVResult As DialogResult = MessageBox.Show(Resources_Lang.settingexist, "ACC-ServerManager", MessageBoxButtons.YesNo)

            Select Case CVResult
                Case DialogResult.Yes
                Case DialogResult.No
                    Return False
            End Select

        End If

        'Create Dir, create dir for ist setting, create inifiles, load settings from textbox, save setting from textbox to settings

        'Daten speichern
        IniSaveServer()
        NewSettingDir()
        Jsonconfigsave(cfgDirPath)
        JsonSettingsave(cfgDirPath)
        Jsoncustomsave(cfgDirPath, SettingName)
        JsonAssistRulessave(cfgDirPath)
        SaveSettings = True
        DirlistServer()
        CanUndoReset(Frm_Main)
        GlobTxtChanged = False

    End Function

    Public Function DeleteSetting() As Boolean
        '=================================================================================
        'Prozedur DeleteSetting
        'Ausgewähltes Setting löschen
        'GlobTxtSettingsName aktualisieren

        'Datei löschen

        Try
            Dim DBasisSetting As String = Resources_Lang.BasisSetting

            If Form_Server.ListBox1.SelectedItems.Count = 0 Then
                MessageBox.Show(Resources_Lang.nomarkfordelete, "ACC-ServerManager")
                Return False
            End If

            Dim DatName As String = Form_Server.ListBox1.SelectedItem.ToString

            If DatName = DBasisSetting Then
                MessageBox.Show(Resources_Lang.nodeletbasicsetting, "ACC-ServerManager")
                Return False
            End If

            Select Case MessageBox.Show(Resources_Lang.deletefilemessage_3 & " " & DatName & " " & Resources_Lang.deletefilemessage_2, "ACC-ServerManager", MessageBoxButtons.YesNo)

                Case DialogResult.Yes
                    Dim DirName As String = GlobSettingPfad & "\" & DatName
                    'Datei löschen
                    Directory.Delete(DirName, True)
                    Return True
                Case DialogResult.No
                    Return False
            End Select

        Catch ex As Exception
            MessageBox.Show(Resources_Lang.settingdelincomplete & " " & vbLf & " " & Resources_Lang.settingfilesserverclose, "ACC-ServerManager")
            Return False
        End Try

    End Function

    Public Function SettingEingabeOK() As Boolean
        '=================================================================================
        'SettingEingabeOK
        ' Prüfe ob alle Eingabefelder ausgefüllt sind
        ' Ausgabe wenn nicht ausgefüllt ist

        GlobCtrlCheck = False
        GlobCheckBoxCount = 0
        DoToAllControlsCheck(Form_Server)

        If GlobCtrlCheck Then
            MessageBox.Show(Resources_Lang.fieldsempty & vbLf & " " & Resources_Lang.settingsacanceled, "ACC-ServerManager")
            Return False
        Else
            Return True
        End If

    End Function

    Public Function SettingServerStart() As Boolean
        '=================================================================================
        '1.Prüfen ob AccServer Installiert ist
        '2.Textboxdaten abspeichern
        '2.Prüfen ob sich Daten geändert haben.
        '2a.Soll abgespeichert werden (ja/nein)
        '2b.Daten abspeichern
        '2c.Daten nicht abspeichern
        '3.Events bop, assistrules, eventconfig und eventschedule anpassen
        '5.Settingsverzeichnis suchen
        '6.Proces starten
        '7.Variablen schreiben

        'SettingServerStart
        Dim SettingName As String
        'bool
        Dim NewAccess As Boolean
        'Proces
        Dim SettingProcess As Process
        'Variablen
        Dim DirPath As String
        Dim SettingDirPath As String
        Dim ExeNameNew As String
        'Formvariablen
        Dim ExecutePath As String

        Try
            'Prüfen ob ein AccServer.exe besteht
            ExecutePath = GlobAccServerPfad & "\accServer.exe"
            SettingName = Form_Server.txt_settings.Text
            If FileAction(ExecutePath, "exist") = 0 Then
                MessageBox.Show(Resources_Lang.noaccserverexeserverstart, "ACC-ServerManager")
                Return False
            End If

            'Alle Formulareingaben und Settings speichern
            DoToAllControls(Form_Server, "save")

            'Prüfen ob gespeichert werden soll

            If GlobTxtChanged Then
                Select Case MessageBox.Show(Resources_Lang.settingchangedserverstart, "ACC-ServerManager", MessageBoxButtons.YesNo)
                    Case DialogResult.Yes
                        IniSaveFTPUpload()
                        IniSaveFTPDownload()
                        If Not SaveSettings() Then
                            Return False
                        End If

                    Case DialogResult.No
                        MessageBox.Show(Resources_Lang.settingserverstartcancel, "ACC-ServerManager")
                        Return False
                End Select
            End If

            'Updates in Config-Dateien anwenden.

            If Not ElisteAnwenden(SettingName) Then
                Return False
            End If

            If Not BopAnwenden(SettingName) Then
                Return False
            End If

            'Prozess einrichten
            SettingDirPath = GlobSettingPfad & "\" & SettingName
            SettingProcess = New Process()

            'Prüfen ob SettingName Dir existiert
            If DirAction(SettingDirPath, "exist") = 0 Then
                MessageBox.Show(Resources_Lang.settingnofindserverstart, " ACC ServerManager")
                Return False
            End If

            'Dateinamen zuweisen
            Dim SPath1 As String = GlobAccServerPfad & "\accServer.exe"
            Dim SPath2 As String = GlobMyCustomAccServer & "\" & ExeNameNew & ".exe"
            Dim SPath3 As String

            SPath3 = SPath1

            'Eigenschaften des Processes festlegen und Akku-Server-Prozess starten
            SettingProcess.StartInfo.WorkingDirectory = SettingDirPath
            SettingProcess.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            SettingProcess.StartInfo.FileName = SPath3
            SettingProcess.Start()

            'Processid festlegen
            GlobServerPId = SettingProcess.Id.ToString
            GlobServerExeName = Path.GetFileName(SPath3)
            Form_Server.ServerRunAdd()

        Catch ex As Exception
            MessageBox.Show("Prozedur cmd_start_Click. " & vbLf & Resources_Lang.errormessage & " " & ex.Message, "ACC-ServerManager")
            Return False
        End Try

        Return True

    End Function

    Public Function ServerAutoStart(StartSettingsName As String) As Boolean
        '=================================================================================
        'AccServer starten und Log-Eintrag schreiben.

        'SettingServerStart
        'bool
        'Proces
        Dim SettingProcess As Process
        'Variablen
        Dim SettingDirPath As String
        'Formvariablen
        Dim ExecutePath As String
        Dim ServerStartName As String

        Try
            'Prüfen ob ein AccServer.exe besteht
            ExecutePath = GlobAccServerPfad & "\accServer.exe"
            If FileAction(ExecutePath, "exist") = 0 Then
                Form_Server.LBox_Status.Items.Add(Resources_Lang.noaccserverexeserverstart)
                Return False
            End If
            ServerStartName = StartSettingsName

            'Prozess einrichten
            SettingDirPath = GlobSettingPfad & "\" & ServerStartName
            SettingProcess = New Process()

            'Prüfen ob SettingName Dir existiert
            If DirAction(SettingDirPath, "exist") = 0 Then
                Form_Server.LBox_Status.Items.Add(Resources_Lang.settingnofindserverstart)
                Return False
            End If

            'Dateinamen zuweisen
            Dim AZExePath As String = GlobAccServerPfad & "\accServer.exe"
            Dim AZPath As String

            AZPath = AZExePath

            'Eigenschaften des Processes festlegen und Akku-Server-Prozess starten
            SettingProcess.StartInfo.WorkingDirectory = SettingDirPath
            SettingProcess.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            SettingProcess.StartInfo.FileName = AZPath
            SettingProcess.Start()

            'Processid festlegen
            GlobServerPId = SettingProcess.Id.ToString
            GlobServerExeName = Path.GetFileName(AZPath)
            Form_Server.AutoRunAdd()
            IniSavePIDAutoStart(StartSettingsName)

        Catch ex As Exception
            Form_Server.LBox_Status.Items.Add(Resources_Lang.errormessage & " " & ex.Message)
            Return False

        End Try
        Form_Server.LBox_Status.Items.Add((Date.Now.ToString("dd.MM.yyy HH:mm:ss") & " - Server " & GlobServerName & " gestartet!"))

        Return True

    End Function

    Public Function SettingFtpStart() As Boolean
        '=================================================================================
        '1.Prüfen ob AccServer Installiert ist
        '2.Textboxdaten abspeichern
        '2.Prüfen ob sich Daten geändert haben.
        '2a.Soll abgespeichert werden (ja/nein)
        '2b.Daten abspeichern
        '2c.Daten nicht abspeichern
        '3.Events bop, assistrules, eventconfig und eventschedule anpassen


        'SettingServerStart
        Dim SettingName As String
        'bool
        Dim NewAccess As Boolean
        'Proces
        Dim SettingProcess As Process
        'Variablen
        Dim DirPath As String
        Dim SettingDirPath As String
        'Formvariablen
        Dim ExecutePath As String

        'Prüfen ob ein AccServer.exe besteht
        ExecutePath = GlobAccServerPfad & "\accServer.exe"
        SettingName = Form_Server.txt_settings.Text
        If FileAction(ExecutePath, "exist") = 0 Then
            MessageBox.Show(Resources_Lang.noaccserverexeftpstart, "ACC-ServerManager")
            Return False
        End If

        'Alle Formulareingaben und Settings speichern
        DoToAllControls(Form_Server, "save")

        'Prüfen ob gespeichert werden soll

        If GlobTxtChanged Then
            Select Case MessageBox.Show(Resources_Lang.settingchangedftpstart, "ACC-ServerManager", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    IniSaveFTPUpload()
                    IniSaveFTPDownload()
                    If Not SaveSettings() Then
                        Return False
                    End If

                Case DialogResult.No
                    MessageBox.Show(Resources_Lang.settingnosaveftpstart, "ACC-ServerManager")
                    Return False
            End Select
        End If

        'Updates in Config-Dateien anwenden.

        If Not ElisteAnwenden(SettingName) Then
            Return False
        End If

        If Not BopAnwenden(SettingName) Then
            Return False
        End If

        'Prozess einrichten
        SettingDirPath = GlobSettingPfad & "\" & SettingName
        Dim FtpExePath As String = GlobAccServerPfad & "\accServer.exe"
        SettingProcess = New Process()

        'Prüfen ob SettingName Dir existiert
        If DirAction(SettingDirPath, "exist") = 0 Then
            MessageBox.Show(Resources_Lang.settingnofindftpstart, " ACC ServerManager")
            Return False
        End If

        IniLoadFTPUpload()
        IniLoadFTPDownload()

        If GlobFtpUploadMain Then
            FluentFtpUpload()
        End If

        If GlobFtpDownloadMain Then
            FluentFtpDownload()
        End If

        Return True
    End Function

    Public Sub PQR()
        'Prozedur PQR() spezialfall 3Eventsteps in Setting einfügen.

        Dim Val1 As Integer
        Dim FTyp(2) As String
        Dim FTag(2) As String
        Dim FStunde(2) As String
        Dim FLaenge(2) As String
        Dim FMulti(2) As String

        FTyp(0) = Resources_Lang.practice
        FTyp(1) = Resources_Lang.qualifying
        FTyp(2) = Resources_Lang.race

        FTag(0) = Resources_Lang.friday
        FTag(1) = Resources_Lang.saturday
        FTag(2) = Resources_Lang.sunday

        FStunde(0) = 20
        FStunde(1) = 17
        FStunde(2) = 15

        FLaenge(0) = 15
        FLaenge(1) = 20
        FLaenge(2) = 30

        FMulti(0) = 1
        FMulti(1) = 1
        FMulti(2) = 2

        For Val1 = 0 To 2

            Dim rq As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow

            rq("EventTyp") = FTyp(Val1)
            rq("EventTag") = FTag(Val1)
            rq("EventStunde") = CInt(FStunde(Val1))
            rq("EventLaenge") = CInt(FLaenge(Val1))
            rq("EventMulti") = CInt(FMulti(Val1))

            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(rq)

        Next

    End Sub

    Public Sub PQQRR()
        'Prozecure PQR Spezialfall 5Eventsteps in Setting hinzufügen.

        Dim Val1 As Integer
        Dim FTyp(4) As String
        Dim FTag(4) As String
        Dim FStunde(4) As String
        Dim FLaenge(4) As String
        Dim FMulti(4) As String

        FTyp(0) = Resources_Lang.practice
        FTyp(1) = Resources_Lang.qualifying
        FTyp(2) = Resources_Lang.qualifying
        FTyp(3) = Resources_Lang.race
        FTyp(4) = Resources_Lang.race

        FTag(0) = Resources_Lang.friday
        FTag(1) = Resources_Lang.saturday
        FTag(2) = Resources_Lang.saturday
        FTag(3) = Resources_Lang.saturday
        FTag(4) = Resources_Lang.sunday

        FStunde(0) = 17
        FStunde(1) = 9
        FStunde(2) = 10
        FStunde(3) = 20
        FStunde(4) = 15

        FLaenge(0) = 15
        FLaenge(1) = 20
        FLaenge(2) = 20
        FLaenge(3) = 30
        FLaenge(4) = 30

        FMulti(0) = 1
        FMulti(1) = 1
        FMulti(2) = 1
        FMulti(3) = 2
        FMulti(4) = 2

        For Val1 = 0 To 4

            Dim rq As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow

            rq("EventTyp") = FTyp(Val1)
            rq("EventTag") = FTag(Val1)
            rq("EventStunde") = CInt(FStunde(Val1))
            rq("EventLaenge") = CInt(FLaenge(Val1))
            rq("EventMulti") = CInt(FMulti(Val1))

            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(rq)

        Next

    End Sub

End Module
End Namespace
