' Wraps directory and file checks, JSON reading and writing, list-box filling from folders,
' options saving and log-file rotation for the rest of the program. DirAction and FileAction
' return numeric status codes that most other routines test for 0 before they touch a folder. The
' listing routines read the global paths GlobPfad and GlobSettingPfad, which SaveOptionen and
' NewSettingDir set, so those must run before the lists can be filled. JSON files are written as
' UTF-16 and read as UTF-16 first, with UTF-8 as the fallback.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace AccServerManagerV4
Module Module_Datei

    Public Function DirAction(OName As String, Action As String) As Integer
        'Funktion überprüft die Verezichnisse auf Existenz und kann danach
        'einheitliche Aktionen wie exist, create und delete auslösen
        'R: 0 = Nicht vorhanden, 1 = vorhanden, 2 = angelegt, 3 = gelöscht, 99 = Fehler

        Dim DActRet As Integer
        Try
            ' A wrong action only shows a message and does not stop the method; the Select below
            ' then matches nothing and the result stays at the default 0.
            If Action <> "exist" And Action <> "create" And Action <> "delete" Then
                MessageBox.Show("Falsche Aktion für DirExist angegeben!", "ACC SeverManager - Fehler Dateibehandlung")
            End If

            Select Case Action
                Case "exist"
                    If System.IO.Directory.Exists(OName) = False Then
                        DActRet = 0
                    Else
                        DActRet = 1
                    End If
                ' Calling create on a directory that already exists leaves the result at 0, and so
                ' does calling delete on a missing one, so a 0 does not always mean the directory
                ' is missing.
                Case "create"
                    If System.IO.Directory.Exists(OName) = False Then
                        System.IO.Directory.CreateDirectory(OName)
                        DActRet = 2
                    End If
                Case "delete"
                    If System.IO.Directory.Exists(OName) = True Then
                        ' The True argument deletes recursively, so every file and subfolder
                        ' inside the directory is removed as well.
                        System.IO.Directory.Delete(OName, True)
                        DActRet = 3
                    End If
                Case Else

            End Select

        Catch ex As Exception
            ' Any I/O exception, such as access denied or an invalid path, ends up here with code
            ' 99 after the message is shown.
            DActRet = 99
            MessageBox.Show("Verarbeitungsfehler bei der DirAction aufgetreten", "ACC ServerManager - Fehler Dateioperationen")
            Return DActRet
        End Try

        Return DActRet

    End Function

    Public Function FileAction(FName As String, Action As String) As Integer
        'Funktion überprüft Files auf Existenz und kann sie
        'mit den Aktionen create und delete verändern
        'R: 0 = Nicht vorhanden, 1 = vorhanden, 2 = angelegt, 3 = gelöscht, 99 = Fehler
        Dim FActRet As Integer
        ' This check sits outside the Try, but it only shows a message and never throws.
        If Action <> "exist" And Action <> "create" And Action <> "delete" Then
            MessageBox.Show("Falsche Aktion für FileExist angegeben!", "ACC SeverManager - Fehler Dateibehandlung")
        End If

        Try
            Select Case Action
                Case "exist"
                    If System.IO.File.Exists(FName) = False Then
                        FActRet = 0
                    Else
                        FActRet = 1
                    End If
                Case "create"
                    If System.IO.File.Exists(FName) = False Then
                        ' File.Create returns an open stream, and Dispose closes it at once.
                        ' Without that, the handle would stay open and later writes to the same
                        ' file would fail because it is locked.
                        System.IO.File.Create(FName).Dispose()
                        FActRet = 2
                    End If
                Case "delete"
                    If System.IO.File.Exists(FName) = True Then
                        System.IO.File.Delete(FName)
                        FActRet = 3
                    End If
                Case Else

            End Select

        Catch ex As Exception
            FActRet = 99
            MessageBox.Show("Ausnahmefehler bei der FileAction aufgetreten", "ACC ServerManager - Fehler Dateioperationen")
            Return FActRet
        End Try

        Return FActRet

    End Function

    Public Function WriteJsonUTF16(JsonFile As String, JsonString As String) As Boolean
        'Funktion zum schreiben von JSON Dateien in UTF-16 Format, da der Server als Codepage 1200 UTF-16 nutzt
        Try
            ' Little-endian UTF-16 with no byte order mark, the codepage 1200 form the server
            ' expects.
            Dim UTF16 As New System.Text.UnicodeEncoding(False, False)
            ' The False argument overwrites the file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(JsonFile, JsonString, False, UTF16)
        Catch ex As Text.DecoderFallbackException
            ' Only a DecoderFallbackException returns False; I/O errors such as a locked file or a
            ' missing folder pass up to the caller.
            Return False
        End Try
        Return True

    End Function

    Public Function ReadJson(JsonFile As String) As String
        'Funktion zum lesen von JSON Dateien in Unicode oder UTF-8 Format, da der ACC SM früher auf Unicode setzte
        Dim UTF16 As New System.Text.UnicodeEncoding(False, False)
        Dim UTF8 As New System.Text.UTF8Encoding(False, False)
        Dim Iset As New Module_JSONKlassen.accSet
        Dim Rstring As String
        Try
            ' The text is parsed into accSet only to check that it is valid JSON in this encoding.
            ' The parsed object is thrown away and the raw string is returned.
            Rstring = My.Computer.FileSystem.ReadAllText(JsonFile, UTF16)
            JsonConvert.DeserializeObject(Of Module_JSONKlassen.accSet)(Rstring)
            Return Rstring
        Catch ex2 As Exception
            Try
                ' If the UTF-16 reading fails to read or parse, the file is read again as UTF-8
                ' without a BOM and checked the same way.
                Rstring = My.Computer.FileSystem.ReadAllText(JsonFile, UTF8)
                JsonConvert.DeserializeObject(Of Module_JSONKlassen.accSet)(Rstring)
                Return Rstring
            Catch ex3 As Exception
                ' The literal string "Fail" is the error result, so callers must compare against
                ' it rather than expect an exception.
                Return "Fail"
            End Try

        End Try
    End Function

    Public Sub DirlistServer()

        'Liest alle Verzeichnisse des im Grundpfad angegebenen Verzeichnisses aus
        'und gibt sie in der listBox1 aus
        Dim strFolder As String = GlobSettingPfad

        ' An empty setting path skips the refresh and leaves the list as it was. A path that does
        ' not exist makes GetDirectories throw, and nothing here catches it.
        If strFolder <> "" Then
            Form_Server.ListBox1.Items.Clear()
            Dim dirInfo = New System.IO.DirectoryInfo(strFolder)
            Dim dirs As System.IO.DirectoryInfo() = dirInfo.GetDirectories()
            Form_Server.ListBox1.Items.AddRange(dirs)
        End If
    End Sub
    Public Sub DirListEntryListNew(ElistBox As ListBox)

        'Diese Funktion füllt die Eingangslisten-Listbox (auf dem Server-Größen angegeben) mit Namen
        Dim Eingang As String = GlobPfad & "\Eingangslisten"
        ' A missing input folder leaves the list unchanged rather than clearing it.
        If DirAction(Eingang, "exist") = 0 Then
            Exit Sub
        End If
        ElistBox.Items.Clear()
        Dim dirInformation As New System.IO.DirectoryInfo(Eingang)
        Dim files As IO.FileInfo() = dirInformation.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly) 'alle .* Dateien

        ElistBox.Items.AddRange(files)

    End Sub
    Public Sub DirlistLBoard()

        'Liest alle Verzeichnisse des im Grundpfad angegebenen Verzeichnisses aus
        'und gibt sie in der listBox1 aus
        Dim strFolder As String = GlobSettingPfad

        If strFolder <> "" Then
            Form_Leaderboard.ListBox4.Items.Clear()
            Dim dirInfo = New System.IO.DirectoryInfo(strFolder)
            Dim dirs As System.IO.DirectoryInfo() = dirInfo.GetDirectories()
            Form_Leaderboard.ListBox4.Items.AddRange(dirs)
        End If

    End Sub
    Public Sub DirListBopListNew(ElistBox As ListBox)

        'Diese Funktion füllt die Eingangslisten-Listbox (auf dem Server-Größen angegeben) mit Namen
        Dim Eingang As String = GlobPfad & "\Boplisten"
        ' Unlike the input-list routine, this one creates the missing folder, so the first call
        ' shows an empty list.
        If DirAction(Eingang, "exist") = 0 Then
            DirAction(Eingang, "create")
        End If
        ElistBox.Items.Clear()
        Dim dirInformation As New System.IO.DirectoryInfo(Eingang)
        Dim files As IO.FileInfo() = dirInformation.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly) 'alle .* Dateien

        ElistBox.Items.AddRange(files)

    End Sub
    Public Sub Filelist()

        'Diese Funktion füllt die listBox2 (auf dem Server-Größen angegeben) mit Namen
        Dim Eingang As String = GlobPfad & "\Eingangslisten"
        If DirAction(Eingang, "exist") = 0 Then
            Exit Sub
        End If
        Form_Server.ListBox2.Items.Clear()
        Dim dirInformation As New System.IO.DirectoryInfo(Eingang)
        ' TopDirectoryOnly means files in subfolders of the input folder are not listed.
        Dim files As IO.FileInfo() = dirInformation.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly) 'alle .* Dateien

        Form_Server.ListBox2.Items.AddRange(files)

    End Sub
    Public Sub FillFilelist(dirpfad As String, FillListBox As ListBox)
        'Universelle Funktion um Dateien immer mit gleichen Endungen über die Namen aufzunehmen

        If DirAction(dirpfad, "exist") = 0 Then
            ' A missing folder exits before Clear, so the list box keeps any earlier contents.
            Exit Sub
        End If

        FillListBox.Items.Clear()
        Dim dirInformation As New System.IO.DirectoryInfo(dirpfad)
        Dim files As IO.FileInfo() = dirInformation.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly) 'alle .* Dateien

        FillListBox.Items.AddRange(files)

    End Sub
    Public Sub NewSettingDir()

        'Prüfen ob das angewählte Verzeichnis für die Servereinstellungen existiert, falls nicht,
        'anlegen
        Dim SettingsName As String = GlobSettingName
        ' For example, a setting path of S and the name Race give S\Race, with cfg, Log and
        ' results below it.
        Dim SettingDir As String = GlobSettingPfad & "\" & SettingsName
        Dim SettingCfg As String = SettingDir & "\cfg"
        Dim SettingLog As String = SettingDir & "\Log"
        Dim SettingResults As String = SettingDir & "\results"

        ' The parent folder is created first so that it exists before the three subfolders are
        ' created.
        DirAction(SettingDir, "create")
        DirAction(SettingCfg, "create")
        'Log und Result anlegen
        DirAction(SettingResults, "create")
        DirAction(SettingLog, "create")

        'Globale Variable auf CfgPfad setzen
        GlobSettingDir = SettingCfg
    End Sub

    Public Function SaveOptionen() As Boolean

        ' The checks stop at the first empty field. The base path and the settings path show the
        ' same message.
        If Form_Optionen.txt_grundpfad.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.pathappsettingnoempty, "ACC ServerManager")
            Return False
        End If
        If Form_Optionen.txt_pfadsettings.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.pathappsettingnoempty, "ACC ServerManager")
            Return False
        End If
        If Form_Optionen.txt_pfadaccserver.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.pathappnoempty, "ACC ServerManager")
            Return False
        End If

        ' Only the base path is created here; the settings path and the server path are stored
        ' without being checked on disk.
        GlobPfad = Form_Optionen.txt_grundpfad.Text
        DirAction(GlobPfad, "create")

        IniSaveOptionen()
        IniSaveFTP()

        ' The change flags are cleared only after both INI saves have run, so an exception in
        ' either save leaves them set.
        GlobTxtChanged = False
        GlobOptionChange = False
        Return True


    End Function

    Public Sub loadOptionen()

        ' Every open MDI child is closed first, so the options form is the only child window left.
        For Each ChildForm As Form In Frm_Main.MdiChildren
            ChildForm.Close()
        Next

        With Form_Optionen
            .MdiParent = Frm_Main
            .Show()
            .WindowState = FormWindowState.Maximized
        End With

    End Sub

    Public Function FileCopyRename(ServPfad As String, Rename As String) As Boolean
        Try
            ' The True argument overwrites an existing target file. The error message always names
            ' accServer.exe, whatever the source file is.
            My.Computer.FileSystem.CopyFile(ServPfad, Rename, True)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorcopy & ": accServer.exe", "ACC-ServerManager")
            Return False
        End Try
        Return True
    End Function

    Public Sub DListSettings(ELIstBoy As ListBox)

        Dim strFolder As String = GlobSettingPfad

        ' Works like DirlistServer but fills any list box passed in.
        If strFolder <> "" Then
            ELIstBoy.Items.Clear()
            Dim dirInfo = New System.IO.DirectoryInfo(strFolder)
            Dim dirs As System.IO.DirectoryInfo() = dirInfo.GetDirectories()
            ELIstBoy.Items.AddRange(dirs)
        End If

    End Sub

    Public Sub FListResults(ELIstBoy As ListBox, Dirpfad As String)

        If DirAction(Dirpfad, "exist") = 0 Then
            Exit Sub
        End If

        ELIstBoy.Items.Clear()
        Dim dirInformation As New System.IO.DirectoryInfo(Dirpfad)
        ' Lists only the files directly in Dirpfad, as FileInfo objects.
        Dim files As IO.FileInfo() = dirInformation.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly) 'alle .* Dateien

        ELIstBoy.Items.AddRange(files)

    End Sub
    Public Function PfadZerlegen(Pfad As String) As Pfadteile
        'Funktion um Pfade auf die einzelnen Bestandteile zu untersuchen und in einer Klasse zurückzugeben
        Dim FSO As Object
        Dim PZerlegt As Pfadteile = New Pfadteile
        ' Late-bound COM call to the Windows Scripting runtime. For example, C:\a\b.json gives
        ' drive C:, folder C:\a, name b.json, base name b and extension json.
        FSO = CreateObject("Scripting.FileSystemObject")
        PZerlegt.Laufwerksbuchstabe = FSO.GetDriveName(Pfad)
        PZerlegt.Ordnerpfad = FSO.GetParentFolderName(Pfad)
        PZerlegt.DateinameMitErweiterung = FSO.GetFileName(Pfad)
        PZerlegt.DateinameOhneErweiterung = FSO.GetBaseName(Pfad)
        PZerlegt.Erweiterung = FSO.GetExtensionName(Pfad)
        FSO = Nothing
        Return PZerlegt
    End Function
    Public Sub MultiFileName(Pfad As String, MFilname As String, FEnd As String)
        'Diese Funktion sorgt dafür, daß Dateinamen bis zu 5 Endungen unterstützen bei mehrfachprotokollierung
        'Log.txt wird so zu Log1.txt / 1 zu 2 ... / 4 zu 5 / 5 wird gelöscht

        Dim O1 As String
        Dim O2 As String
        Dim E1 As String


        ' The loop runs from 4 down to 1 so that each target name is already free before a rename.
        ' With MFilname Log and FEnd .txt, slot 5 is deleted first, then Log4 becomes Log5, and so
        ' on until Log1 becomes Log2. Only the numbered files 1 to 4 move.
        For i = 4 To 1 Step -1
            O1 = Pfad & "\" & MFilname & i & FEnd
            O2 = Pfad & "\" & MFilname & i + 1 & FEnd
            ' RenameFile takes a bare file name, not a path, so E1 has no folder. Because + binds
            ' tighter than &, i + 1 is added first, so i = 4 gives Log5.txt.
            E1 = MFilname & i + 1 & FEnd

            ' The oldest copy, number 5, is removed only on the first pass so that Log4 can take
            ' its name.
            If i = 4 Then

                If FileAction(O2, "exist") = 1 Then
                    FileAction(O2, "delete")
                End If

            End If

            If FileAction(O1, "exist") = 1 Then
                ' RenameFile throws if the target exists, and nothing here catches it. The
                ' descending order and the earlier deletion of number 5 keep each target free.
                My.Computer.FileSystem.RenameFile(O1, E1)
                FileAction(O1, "delete")

            End If

        Next


    End Sub


End Module
End Namespace
