Imports System.IO

Namespace AccServerManagerVX
Module MySettingns


#Region "Starte Einstellungen"
    ''' <summary>
    ''' Puts the setting name to start with into GlobSettingName; returns False only when the
    ''' setting folder or the basis setting is missing.
    ''' </summary>
    Public Function SettingStartUp() As Boolean

        Dim BasisSetting As String = My.Resources.Resources_Lang.BasisSetting
        Dim Pfast As String = GlobSettingPfad           ' Basispfad 
        Dim Lastsettings As String = GlobLastSetting    ' Letzted Setting
        Dim Loadlastsettings As Boolean = GlobLoadLastSetting   ' True/False zum laden der Letzted Settings 


        Dim AccBasisSettingPfad As String = Pfast & "\" & BasisSetting        ' Vollstädniger Pfad zu der Basiseinstellung
        Dim AccLastSettingPfad As String = Pfast & "\" & Lastsettings         ' Vollstädniger Pfad zu der Letzten Einstellung

        ' PRÜFEN OB EINSTEllUNGSDATEIEN EXISTIEREN ###################################################################################

        ' Existiert das Einstellunsgverzeist um einstellungen zu speichern
        If DirAction(Pfast, "exist") = 0 Then
            ' Meldung das keine einstellung gespeichert ist und eine einstellung gemacht werden muss durch den Anwender
            MessageBox.Show(My.Resources.Resources_Lang.nosettingdir & vbLf & My.Resources.Resources_Lang.choicesetting, "ACC-ServerManager")
            Return False
        End If

        ' The basis setting is required even when the last setting is to be loaded; without it
        ' startup fails.
        If DirAction(AccBasisSettingPfad, "exist") = 0 Then
            ' Pfast nicht vorhanden muss eine setting angelgt werden
            MessageBox.Show(My.Resources.Resources_Lang.nobasicsetting & vbLf & My.Resources.Resources_Lang.createbasicsetting, "ACC-ServerManager")
            Return False
        End If

        '#############################################################################################################################

        ' EINSTELLUNG FÜR SETTING LOAD 'WAS IST EINGSTETELLT?' 
        If Loadlastsettings = True Then 'wenn as Moduleavoritsinstellung 1 hat dann letzte einstellung laden

            If DirAction(AccLastSettingPfad, "exist") = 0 Then
                ' Pfast nicht vorhanden lade dann die BASIS-EINSTELLUNG
                MessageBox.Show(My.Resources.Resources_Lang.nolastsetting & vbLf & My.Resources.Resources_Lang.loadbasicsetting, "ACC-ServerManager")
                ' A missing last setting is not an error: after the message the basis setting is
                ' used and True is returned.
                GlobSettingName = BasisSetting

                Return True

            Else   ' Letzten gewählten Pfast laden
                GlobSettingName = Lastsettings
                Return True

            End If

        Else    ' BasisSetting laden

            GlobSettingName = BasisSetting        ' Settingname schreiben damit der Save-Prozess  kein Dialog für die Eingabe auslöst
            Return True

        End If

    End Function
#End Region

#Region "Prüfung auf Existens der Einstellung für den Start"
    ' Prozedur zum Prüfen auf existens der Einstellung
    Public Function IsSettingTrue(ByVal SettingName As String) As Boolean

        Dim Settingpfad As String = GlobSettingPfad          ' Basispfad
        Dim kompSetting As String = (Settingpfad + "\" + SettingName)  ' Kompletter Pfad mit Settingname

        If DirAction(kompSetting, "exist") = 0 Then
            ' Pfad nicht vorhanden
            MessageBox.Show(My.Resources.Resources_Lang.nosetting & vbLf & My.Resources.Resources_Lang.changesetting, "ACC-ServerManager")
            Return False
        End If

        ' True only when the folder of the named setting exists.
        Return True
    End Function

#End Region

#Region "Laden einer Einstellung in den Form für Server"
    Public Sub SettingLoad(ByVal LoadSettingName As String)


        ' Beim Zugriff wird der Pfad eingelesen
        Dim DSettingpfadload As String = GlobSettingPfad + "\" + LoadSettingName + "\cfg\"

        ' Realisieren der Pfade der einzelnen Dateien
        Dim DConfigpfadload As String = DSettingpfadload + "\configuration.json"
        Dim DEinstellungpfadload As String = DSettingpfadload + "\settings.json"
        Dim DEventpfadload As String = DSettingpfadload + "\event.json"
        Dim DAssistrulespfadload As String = DSettingpfadload + "\assistRules.json"


        ' Falls die Verzeichnisse der Einstellung vorhanden sind wird geladen
        ' Prüffung ob die Einstellungsdateien vorhanden sind configuration.json, assisrules.json, settings.json, event.json
        If DirAction(DSettingpfadload, "exist") = 1 Then

            ' All four files must exist; one missing file stops the load before any JSON file is
            ' read, so the form is never filled from a broken setting.
            If FileAction(DConfigpfadload, "exist") = 0 Or FileAction(DEinstellungpfadload, "exist") = 0 Or
                FileAction(DEventpfadload, "exist") = 0 Or FileAction(DAssistrulespfadload, "exist") = 0 Then

                MessageBox.Show(My.Resources.Resources_Lang.settingbrak & vbLf &
                                    "Prozedur Module_InI.SettingLoad()", "ACC-ServerManager     ")
                Exit Sub

            End If

            ' The loaders take the setting name, not the paths built above.
            Call Jsonconfigload(LoadSettingName)     ' configuration.json laden
            Call JsonSetttingload(LoadSettingName)   ' settings.json laden
            Call JsonEventload(LoadSettingName)      ' event.json laden
            Call Jsonassistrulesload(LoadSettingName) ' assistRules.json laden

        End If
    End Sub
#End Region

#Region "Seetings speichern"
    ' Prozedur zum speichern der Einstellung
    Public Function SaveSettings() As Boolean

        Dim settingname As String = GlobSettingName
        Dim settingspfad As String = GlobSettingPfad + "\" + settingname   ' Upvariable aus dem Moduse
        Dim settingdir As String = settingspfad + "\cfg"                   ' Pfade setzen
        Dim settingdirresults As String = settingspfad + "\results"

        ' Set before the input check, so GlobSettingDir points at this cfg folder even when the
        ' save is refused or cancelled.
        GlobSettingDir = settingdir

        If SettingEingabeOK() = False Then
            Return False
        End If

        If settingname = "" Then
            MsgBox(My.Resources.Resources_Lang.settingnamenoempty)
            Return False

        Else

            ' An existing folder of the same name is replaced only after the user answers Yes.
            If DirAction(settingspfad, "exist") = 1 Then
                ' Abfrage ob die Einstellung überschrieben werden soll 
                ' Bei Ja mit der Ersetztung beginnen 
                ' Bei Nein die Speicherung abbrechen 

                Dim antwort As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.settingexist, "ACC-ServerManager", MessageBoxButtons.YesNo)

                Select Case antwort  ' Verschidene Meldungsfälle
                    Case DialogResult.Yes
                        'Mach weiter der vorgang wird überschrieben
                    Case DialogResult.No
                        Return False
                End Select
            End If
            ' NewSettingDir runs before the four JSON files are written into settingdir.
            IniSaveServer()     'Inidatei aktualisieren
            NewSettingDir()     ' Verzeichniss anlegen oder überschreiben

            ' Jason Dateien für den Downlad speichern (Save)   
            Jsonconfigsave(settingdir)               ' Configuration Datei
            JsonSettingsave(settingdir)              ' Settings Datei
            ' Unlike the other three files, the event file also receives the setting name.
            JsonEventSave(settingdir, settingname)   ' Events Datei
            Jsonassistrulessave(settingdir)          ' Assistent Regeln Datei

            Call DirlistServer()
            CanUndoReset(Frm_Main)      ' Setzt die Anzeige für Undo und Redo 
            ' Cleared only after a full save, so the start functions stop asking to save the same
            ' edits.
            GlobTxtChanged = False
            Return True

        End If

    End Function

#End Region

#Region "Löschen der Einstellung im Form Einstellung"
    ' Prozedur zum Löschen einer Einstellung
    Public Function DeleteSetting() As Boolean
        Try

            Dim BasisSetting As String = My.Resources.Resources_Lang.BasisSetting       ' Basiseinstellung 
            ' With nothing selected, SelectedItem is Nothing and ToString throws; the Catch then
            ' shows the delete-incomplete message and returns False.
            Dim Setting As String = Form_Server.ListBox1.SelectedItem.ToString      ' Markierte Einstellung des Servers in form Setting

            With Form_Server

                ' Every selected entry is deleted with its whole folder tree, with no confirmation
                ' here; if one delete throws, folders removed before it stay removed.
                For d As Integer = 0 To .ListBox1.Items.Count - 1     ' Alle Einstellungen auflisten
                    If .ListBox1.GetSelected(d) Then
                        Setting = .ListBox1.Items.Item(d).ToString      ' markierte Einstellungsauflistung

                        Directory.Delete(GlobSettingPfad + "\" & Setting, True)     ' Verzeichis aus der Folderliste löschen

                        ' Returns True once any entry was deleted; if the loop deletes nothing,
                        ' the function returns the default False.
                        DeleteSetting = True

                    End If
                Next

                .ListBox1.ClearSelected()     ' Markierung aufheben 

            End With

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.settingdelincomplete & " " & vbLf & " " &
                            My.Resources.Resources_Lang.settingfilesserverclose, "ACC-ServerManager")
            Form_Server.ListBox1.ClearSelected()  ' Markierung aufheben 
            Return False
        End Try

    End Function
#End Region

#Region "Löschen der Einstellung im Form Servereinstellung"
    ' Prozedur zum Löschen einer Einstellung
    Public Function DeleteSettingAutostart() As Boolean
        Try

            Dim BasisSetting As String = My.Resources.Resources_Lang.BasisSetting       ' Basiseinstellung 

            If Form_Server.ListBox4.SelectedItems.Count = 0 Then   'Abfrage ob etwas markiert ist
                MessageBox.Show(My.Resources.Resources_Lang.nomarkfordelete, "ACC-ServerManager")
                Return False

            End If
            ' Only SelectedItem, the first marked entry, is deleted, even when several are marked.
            Dim Setting As String = Form_Server.ListBox4.SelectedItem.ToString        ' Markierte Einstellung in der Listbox
            Dim antwort As DialogResult = MessageBox.Show(My.Resources.Resources_Lang.deletefilemessage_3 & " " & Setting & " " & My.Resources.Resources_Lang.deletefilemessage_4, "ACC-ServerManager", MessageBoxButtons.YesNo)

            Select Case antwort
                Case DialogResult.Yes
                    Directory.Delete(GlobAutostartSettingPfad + "\" & Setting, True)     ' Verzeichis aus der Folderliste löschen
                    Return True
                Case DialogResult.No
                    Return False
            End Select

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.settingdelincomplete & " " & vbLf & " " &
                            My.Resources.Resources_Lang.settingfilesserverclose, "ACC-ServerManager")
            Return False
        End Try

    End Function
#End Region

#Region "Eingabe überprüfung"
    ' Prüfung der Textbox Eingabe
    Public Function SettingEingabeOK() As Boolean

        ' Both globals are reset first because the result is read from GlobCtrlCheck after
        ' DoToAllControlsCheck has run over Form_Server, and a True left from an earlier run must
        ' not decide this one.
        GlobCtrlCheck = False
        GlobCheckBoxCount = 0

        DoToAllControlsCheck(Form_Server)

        If GlobCtrlCheck = True Then

            MessageBox.Show(My.Resources.Resources_Lang.fieldsempty & vbLf & " " & My.Resources.Resources_Lang.settingsacanceled, "ACC-ServerManager")
            Return False

        Else
            Return True

        End If


    End Function

#End Region

#Region "Serverstart aus der Servereinstellung"
    ' Starte die Einstellung im Servereinstellungen
    Public Function SettingServerStart(StartSettingsName As String) As Boolean

        ' Any exception from the checks, the save or the process start is shown and returns False.
        Try

            ' Prüfen auf die Existenz des Server Programms
            If FileAction(GlobAccServerPfad & "\accServer.exe", "exist") = 0 Then
                ' Fehlermeldung das der Server ClientM nicht installiert ist

                MessageBox.Show(My.Resources.Resources_Lang.noaccserverexeserverstart, "ACC-ServerManager")

                Return False
            End If

            ' Es wird abgefragt ob eine neue Einstellung vorliegt oder ob die Daten gesynct werden müssen

            If GlobTxtChanged = True Then

                Dim antwort As DialogResult
                ' Answering No cancels the start; edited fields must be saved before the server
                ' starts.
                antwort = MessageBox.Show(My.Resources.Resources_Lang.settingchangedserverstart, "ACC-ServerManager", MessageBoxButtons.YesNo)
                Select Case antwort
                    Case DialogResult.Yes                ' Wird die Setting gespeichert

                        IniSaveFTPUpload()               ' Speicher die Inidatei vom FTP-Upload
                        IniSaveFTPDownload()             ' Speicher die Inidatei vom FTP-Download
                        ' SaveSettings writes the setting named in GlobSettingName, which this
                        ' function never sets, so the saved folder can differ from
                        ' StartSettingsName.
                        If Not SaveSettings() Then Return False   ' Speicher die Einstellung

                    Case DialogResult.No                 ' Wird die Setting nicht gespeichert
                        MessageBox.Show(My.Resources.Resources_Lang.settingserverstartcancel, "ACC-ServerManager")
                        Return False

                End Select
            End If

            Dim Settingpfad As String = GlobSettingPfad + "\" + StartSettingsName
            Dim Accserverpfad As String = GlobAccServerPfad + "\accServer.exe"

            ' Prüfen wogt die Einstellung its.

            If DirAction(Settingpfad, "exist") = 0 Then
                MessageBox.Show(My.Resources.Resources_Lang.settingnofindserverstart, " ACC ServerManager")

                Return False
            End If

            ' PIDRead is called with the setting name before the start; PIDSave stores the new ID
            ' under the same name afterwards.
            PIDRead(StartSettingsName)

            Dim pAccserver As String = Accserverpfad
            Dim AccserverProzess As New Process
            ' The setting folder is the working directory, so each server runs inside its own
            ' setting folder with the cfg and results folders that SaveSettings creates.
            AccserverProzess.StartInfo.WorkingDirectory = Settingpfad
            AccserverProzess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            AccserverProzess.StartInfo.FileName = pAccserver
            AccserverProzess.Start()

            Dim PId As Integer = AccserverProzess.Id.ToString ' Pid des Proz 
            GlobServerPId = PId
            GlobServerExeName = Path.GetFileName(pAccserver) ' Pfad Dateiname der exe

            ' Globale Variablen setzen für die Funktion Settingservereinstellung
            GlobServerName = StartSettingsName

            ' RunServer globale Variable und Ini einlesen
            PIDSave(StartSettingsName, PId)

            Call Status_ServerRunAdd()  ' Server in die Liste RunningServer einfügen   
            Call RunServerSave()        ' Speichert die Einstellung 

        Catch ex As Exception

            MessageBox.Show("Prozedur cmd_start_Click. " & vbLf & My.Resources.Resources_Lang.errormessage & " " & ex.Message, "ACC-ServerManager")       ' Fehler anzeigen
            ' The running-server list is saved on failure as well, so anything recorded before the
            ' exception is kept.
            Call RunServerSave()        ' Speichert die Einstellung 
            Return False

        End Try

        ' Logged only when no exception occurred.
        Log_AccServer("Server Start - " & DateTime.Now.ToString("dd.MM.yyy HH:mm:ss") & " - Server " & StartSettingsName & " gestartet!")
        Return True

    End Function
#End Region

#Region "Serverstart aus der Servereinstellung Autostart"
    ' Starte die Einstellung im Servereinstellungen
    Public Function SettingServerAutoStart(StartSettingsName As String) As Boolean

        ' Errors go to the log instead of dialogs, and unsaved form edits are not checked, so this
        ' path asks the user nothing.
        Try

            ' Prüfen auf die Existenz des Server Programms
            If FileAction(GlobAccServerPfad & "\accServer.exe", "exist") = 0 Then
                ' Fehlermeldung das der Server ClientM nicht installiert ist

                Call Log_AccServer("Auto - Server " & My.Resources.Resources_Lang.noaccserverexeserverstart)
                Return False
            End If

            Dim Settingpfad As String = GlobSettingPfad + "\" + StartSettingsName
            ' This holds the setting folder, the same path as Settingpfad, so the check below
            ' tests the setting and not accServer.exe, which was checked earlier.
            Dim Accserverpfad As String = GlobSettingPfad + "\" + StartSettingsName

            Dim Process As New Process

            ' Prüfen wogt die Einstellung its.
            If DirAction(Accserverpfad, "exist") = 0 Then

                Call Log_AccServer("Auto - Server " & My.Resources.Resources_Lang.settingnofindserverstart)
                Return False

            End If

            Dim Accserverstart As String = GlobAccServerPfad + "\accServer.exe"

            ' Prozessvariablen
            Process.StartInfo.WorkingDirectory = Settingpfad                  ' Richtige WorkingDirectory einlesen
            Process.StartInfo.WindowStyle = ProcessWindowStyle.Normal         ' Fensterverhalten
            Process.StartInfo.FileName = Accserverstart                       ' Eigentlicher Prozess

            Process.Start()

            Dim Pid As String = Process.Id.ToString ' Pid des Proz 
            GlobAutoStServerPId = Pid

            GlobAutoStServerExeName = Path.GetFileName(Accserverstart) ' Pfad Dateiname der exe

            ' Here the running list is updated and saved before PIDSave; SettingServerStart calls
            ' PIDSave first.
            Call Status_ServerRunAddAutostart()  ' Server in die Liste RunningServer einfügen   
            Call RunServerSave()        ' Speichert die Einstellung 

            ' Pid in der Ini speichern zur endgültigen Identifikation des Servers

            PIDSave(StartSettingsName, Pid)

        Catch ex As Exception
            Call Log_AccServer("SettingServerAutoStart " & My.Resources.Resources_Lang.errormessage & " " & ex.Message)
            Return False

        End Try

        Call Log_AccServer("SettingServerAutoStart '" & StartSettingsName & "' - " & DateTime.Now.ToString("dd.MM.yyy HH:mm:ss") & " gestartet!")

        Return True

    End Function
#End Region

#Region "FTP Starten"
    ' Starte die Einstellung im Servereinstellungen
    Public Function SettingFtpStart() As Boolean

        Dim SettingName As String = Form_Server.txt_settings.Text  ' SettingName des Servers

        ' Set before the save below so that SaveSettings stores the setting under the name in the
        ' text box.
        GlobSettingName = SettingName

        ' Prüfen auf die Existenz von accServer.exe
        If FileAction(GlobAccServerPfad + "\accServer.exe", "exist") = 0 Then
            MessageBox.Show(My.Resources.Resources_Lang.noaccserverexeftpstart, "ACC-ServerManager")
            Return False

        End If

        ' Es wird abgefragt ob eine neue Einstellung vorliegt oder ob die Daten gesynct werden müssen
        If GlobTxtChanged = True Then

            Dim antwort As DialogResult
            ' Answering No cancels the FTP start; edited fields must be saved first.
            antwort = MessageBox.Show(My.Resources.Resources_Lang.settingchangedftpstart, "ACC-ServerManager", MessageBoxButtons.YesNo)
            Select Case antwort
                Case DialogResult.Yes                ' Wird die Setting gespeichert

                    IniSaveFTPUpload()               ' Speicher die Inidatei vom FTP-Upload
                    IniSaveFTPDownload()             ' Speicher die Inidatei vom FTP-Download

                    If Not SaveSettings() Then Return False   ' Speicher die Einstellung

                Case DialogResult.No                 ' Wird die Setting nicht gespeichert
                    MessageBox.Show(My.Resources.Resources_Lang.settingnosaveftpstart, "ACC-ServerManager")
                    Return False

            End Select
        End If

        Dim Settingpfad As String = GlobSettingPfad + "\" + SettingName             ' Voller Settingpfad
        Dim Accserverstart As String = GlobAccServerPfad + "\accServer.exe"         ' Volle Startpfad (AccServer)
        Dim Process As New Process

        ' Prüfen wogt die Einstellung its.
        If DirAction(Settingpfad, "exist") = 0 Then

            MessageBox.Show(My.Resources.Resources_Lang.settingnofindftpstart, " ACC ServerManager")
            Return False

        End If

        ' Variable einlesen
        IniLoadFTPUpload()      'Variablen einlesen
        ' Loaded after the optional save, so the flags come from the FTP ini files as just
        ' written.
        IniLoadFTPDownload()    'Variablen einlesen

        ' True und False FTP

        If GlobFtpUploadMain = True Then

            FluentFtpUploadNew()

        End If

        If GlobFtpDownloadMain = True Then

            FluentFtpDownloadNew()

        End If

        Return True

    End Function
#End Region

#Region "Entwicklunsteile"

    ''' <summary>
    ''' Appends three default rows, practice, qualifying and race on Friday, Saturday and Sunday, to
    ''' DataEvent without clearing it, so calling it twice doubles the rows.
    ''' </summary>
    Public Sub PQR()

        ' Erzeugt einen Datensatz in der Tabelle Servereinstellung. Verwendet wird der Dset von der Maske Server.

        Dim Frei As Integer             ' Laufindex für die Datensätze
        Dim EventTyp(2) As String       ' Array für den Typ des Events
        Dim EventTag(2) As String       ' Array für den Tag an dem das Event abläuft
        Dim EventStunde(2) As String    ' Array für die Stunde zu der das Event beginnt
        Dim EventLaenge(2) As String    ' Array für die Länge des Events
        Dim EventMulti(2) As String     ' Array für den Server ob er für die Anmeldung gesperrt ist

        EventTyp(0) = My.Resources.Resources_Lang.practice
        EventTyp(1) = My.Resources.Resources_Lang.qualifying
        EventTyp(2) = My.Resources.Resources_Lang.race

        EventTag(0) = My.Resources.Resources_Lang.friday
        EventTag(1) = My.Resources.Resources_Lang.saturday
        EventTag(2) = My.Resources.Resources_Lang.sunday

        ' Start hours 13, 14 and 15 pair by index with the lengths 15, 20 and 30 below.
        EventStunde(0) = 13
        EventStunde(1) = 14
        EventStunde(2) = 15

        EventLaenge(0) = 15
        EventLaenge(1) = 20
        EventLaenge(2) = 30

        ' EventMulti is 1 for every row.
        EventMulti(0) = 1
        EventMulti(1) = 1
        EventMulti(2) = 1

        For Frei = 0 To 2
            Dim newRow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            newRow("EventTyp") = EventTyp(Frei)
            newRow("EventTag") = EventTag(Frei)
            newRow("EventStunde") = CInt(EventStunde(Frei))
            newRow("EventLaenge") = CInt(EventLaenge(Frei))
            newRow("EventMulti") = CInt(EventMulti(Frei))
            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(newRow)
        Next
    End Sub

    ''' <summary>
    ''' Appends five default rows, one practice, two qualifying and two race sessions, again without
    ''' clearing the table.
    ''' </summary>
    Public Sub PQQRR()


        ' Erzeugt einen Datensatz in der Tabelle Servereinstellung. Verwendet wird der Dset von der Maske Server.
        Dim Frei As Integer             ' Laufindex für die Datensätze
        Dim EventTyp(4) As String       ' Array für den Typ des Events
        Dim EventTag(4) As String       ' Array für den Tag an dem das Event abläuft
        Dim EventStunde(4) As String    ' Array für die Stunde zu der das Event beginnt
        Dim EventLaenge(4) As String    ' Array für die Länge des Events
        Dim EventMulti(4) As String     ' Array für den Server ob er für die Anmeldung gesperrt ist

        EventTyp(0) = My.Resources.Resources_Lang.practice
        EventTyp(1) = My.Resources.Resources_Lang.qualifying
        EventTyp(2) = My.Resources.Resources_Lang.qualifying
        EventTyp(3) = My.Resources.Resources_Lang.race
        EventTyp(4) = My.Resources.Resources_Lang.race

        EventTag(0) = My.Resources.Resources_Lang.friday
        EventTag(1) = My.Resources.Resources_Lang.saturday
        EventTag(2) = My.Resources.Resources_Lang.saturday
        EventTag(3) = My.Resources.Resources_Lang.saturday
        EventTag(4) = My.Resources.Resources_Lang.sunday

        ' Index pairs with the lengths below, for example row 1 starts at 9 and lasts 20, row 3
        ' starts at 20 and lasts 30.
        EventStunde(0) = 17
        EventStunde(1) = 9
        EventStunde(2) = 10
        EventStunde(3) = 20
        EventStunde(4) = 15

        EventLaenge(0) = 15
        EventLaenge(1) = 20
        EventLaenge(2) = 20
        EventLaenge(3) = 30
        EventLaenge(4) = 30

        EventMulti(0) = 1
        EventMulti(1) = 1
        EventMulti(2) = 1
        EventMulti(3) = 1
        EventMulti(4) = 1

        For Frei = 0 To 4
            Dim newRow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            newRow("EventTyp") = EventTyp(Frei)
            newRow("EventTag") = EventTag(Frei)
            newRow("EventStunde") = CInt(EventStunde(Frei))
            newRow("EventLaenge") = CInt(EventLaenge(Frei))
            newRow("EventMulti") = CInt(EventMulti(Frei))
            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(newRow)
        Next
    End Sub

#End Region

End Module
End Namespace
