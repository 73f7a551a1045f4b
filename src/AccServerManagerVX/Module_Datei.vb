' Helpers for directories, files and JSON settings used by the forms: existence checks, creation
' and deletion with numeric result codes, UTF-16 or UTF-8 JSON reading, and filling ListBoxes with
' folder or file names. The list-filling routines read their root paths from GlobalV and call
' DirAction first, so a missing folder either leaves the list unchanged or is created.
' SaveOptionen and loadOptionen connect the options form to GlobalV and the INI save routines.
' MultiFileName uses FileAction to rotate numbered files so that the name ending in 1 becomes
' free.
Imports System.IO
Imports Newtonsoft.Json

Namespace AccServerManagerVX
Module Module_Datei
    ''' <summary>
    ''' Returns 0 when the directory is absent or nothing was done, 1 when it exists, 2 when it was
    ''' created, 3 when it was deleted and 99 on an exception.
    ''' </summary>
    Public Function DirAction(OName As String, Action As String) As Integer
        Try
            ' An unknown action only shows the message; no Case matches, so the function returns
            ' 0.
            If Action <> "exist" And Action <> "create" And Action <> "delete" Then
                MessageBox.Show("Falsche Aktion für DirExist angegeben!", "ACC SeverManager - Fehler Dateibehandlung")
            End If

            Select Case Action
                Case "exist"
                    If Not IO.Directory.Exists(OName) Then
                        DirAction = 0
                        Exit Function
                    End If
                    DirAction = 1
                    Exit Function

                Case "create"
                    ' An existing directory leaves the result at its default of 0, not 2.
                    If IO.Directory.Exists(OName) Then
                        Exit Function
                    End If
                    IO.Directory.CreateDirectory(OName)
                    DirAction = 2
                    Exit Function

                Case "delete"
                    If IO.Directory.Exists(OName) Then
                        ' True deletes the whole tree, including files and subfolders.
                        IO.Directory.Delete(OName, True)
                        DirAction = 3
                    End If

            End Select

        Catch ex As Exception
            DirAction = 99
            MessageBox.Show("Verarbeitungsfehler bei der DirAction aufgetreten", "ACC ServerManager - Fehler Dateioperationen")

            Exit Function
        End Try

        ' Reached only by "delete" and by unknown actions; "delete" on an absent directory returns
        ' 0.
        Return DirAction
    End Function

    ''' <summary>
    ''' Uses the same result codes as DirAction; "create" on an existing file and "delete" on an
    ''' absent file both return 0.
    ''' </summary>
    Public Function FileAction(FName As String, Action As String) As Integer
        If Action <> "exist" And Action <> "create" And Action <> "delete" Then
            MessageBox.Show("Falsche Aktion für FileExist angegeben!", "ACC SeverManager - Fehler Dateibehandlung")

        End If
        Try
            Select Case Action

                Case "exist"
                    If Not IO.File.Exists(FName) Then
                        FileAction = 0
                        Exit Function
                    End If
                    FileAction = 1
                    Exit Function

                Case "create"
                    If IO.File.Exists(FName) Then
                        Exit Function
                    End If
                    ' File.Create returns an open FileStream; disposing it at once releases the
                    ' handle and leaves an empty file.
                    IO.File.Create(FName).Dispose()
                    FileAction = 2

                Case "delete"
                    If IO.File.Exists(FName) Then
                        IO.File.Delete(FName)
                        FileAction = 3
                    End If


            End Select
        Catch ex As Exception
            FileAction = 99
            MessageBox.Show("Ausnahmefehler bei der FileAction aufgetreten", "ACC ServerManager - Fehler Dateioperationen")


            Exit Function
        End Try

        Return FileAction
    End Function

    Public Function WriteJsonUTF16(JsonFile As String, JsonString As String) As Boolean
        ' Little-endian UTF-16 without a byte order mark.
        Dim strictUnicodeEncoding As New System.Text.UnicodeEncoding(False, False)

        Try
            ' False overwrites the file instead of appending; any exception type other than the
            ' one caught propagates to the caller.
            My.Computer.FileSystem.WriteAllText(JsonFile, JsonString, False, strictUnicodeEncoding)
            Return True
        Catch ex As System.Text.DecoderFallbackException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the raw file text when it parses as accSet under UTF-16 and otherwise under UTF-8,
    ''' or the string "Fail" when both attempts throw.
    ''' </summary>
    Public Function ReadJson(JsonFile As String) As String
        Dim strictUnicodeEncoding As New System.Text.UnicodeEncoding(False, False)
        Dim jset As New accSet
        Dim Inhalt As String
        Dim testUTF8 As New System.Text.UTF8Encoding(encoderShouldEmitUTF8Identifier:=False, throwOnInvalidBytes:=False)

        Try
            ' Versuch: Json UTF16 zu lesen
            Inhalt = My.Computer.FileSystem.ReadAllText(JsonFile, strictUnicodeEncoding)
            ' The parsed object is discarded; deserialization only checks that the text decoded
            ' with this encoding is valid JSON for accSet.
            jset = JsonConvert.DeserializeObject(Of accSet)(Inhalt)
            Return Inhalt
        Catch ex As Exception
            Try
                ' Versuch: Json UTF8 zu lesen
                Inhalt = My.Computer.FileSystem.ReadAllText(JsonFile, testUTF8)
                jset = JsonConvert.DeserializeObject(Of accSet)(Inhalt)
                Return Inhalt
            Catch ex1 As Exception
                ' Callers must compare against this literal, because no exception leaves the
                ' method.
                Return "Fail"
            End Try


        End Try


    End Function

    Public Sub DirlistServer()
        Dim PfadPasserver As String = GlobalV.GlobSettingPfad

        ' With an empty setting path the ListBox keeps its old items.
        If PfadPasserver <> "" Then
            Form_Server.ListBox1.Items.Clear()
            Dim ServerPfad As New DirectoryInfo(PfadPasserver)
            Dim Server__ As DirectoryInfo() = ServerPfad.GetDirectories()
            ' Items are the folder names (DirectoryInfo.ToString gives the full path on Mono).
            Form_Server.ListBox1.Items.AddRange(Server__.Select(Function(f) f.Name).ToArray())
        End If

    End Sub

    Public Sub DirSettingsList(objListBox As ListBox)
        Dim PfadPasserver As String = GlobalV.GlobSettingPfad

        If PfadPasserver <> "" Then
            objListBox.Items.Clear()
            Dim ServerPfad As New DirectoryInfo(PfadPasserver)
            Dim Server__ As DirectoryInfo() = ServerPfad.GetDirectories()
            objListBox.Items.AddRange(Server__.Select(Function(f) f.Name).ToArray())
        End If
    End Sub

    Public Sub DirlistServerAutostart()
        Dim PfadPasserver As String = GlobalV.GlobAutostartSettingPfad


        If PfadPasserver <> "" Then
            Form_Server.ListBox4.Items.Clear()
            Dim ServerPfad As New DirectoryInfo(PfadPasserver)
            Dim Server__ As DirectoryInfo() = ServerPfad.GetDirectories()
            Form_Server.ListBox4.Items.AddRange(Server__.Select(Function(f) f.Name).ToArray())
        End If

    End Sub

    ''' <summary>
    ''' Fills the given ListBox with the names of the files directly inside GlobPfad\Eingangslisten.
    ''' </summary>
    Public Sub DirListEntryListNew(ElistBox As ListBox)
        Dim BoylistPfad As String = GlobalV.GlobPfad + "\Eingangslisten"

        ' A missing folder leaves the ListBox as it was, with no error.
        If DirAction(BoylistPfad, "exist") = 0 Then
            Exit Sub
        End If

        ElistBox.Items.Clear()
        Dim FilePfad As New DirectoryInfo(BoylistPfad)
        Dim Dateien As FileInfo() = FilePfad.GetFiles("*.*", SearchOption.TopDirectoryOnly)
        ElistBox.Items.AddRange(Dateien.Select(Function(f) f.Name).ToArray())
    End Sub

    Public Sub DirlistLBoard()
        Dim PfadPasserver As String = GlobalV.GlobSettingPfad

        If PfadPasserver <> "" Then
            Form_Leaderboard.ListBox4.Items.Clear()
            Dim ServerPfad As New DirectoryInfo(PfadPasserver)
            Dim Server__ As DirectoryInfo() = ServerPfad.GetDirectories()


            Form_Leaderboard.ListBox4.Items.AddRange(Server__.Select(Function(f) f.Name).ToArray())
        End If

    End Sub
    ''' <summary>
    ''' Unlike the entry list, a missing Boplisten folder is created, so the list is cleared and
    ''' ends up empty instead of stale.
    ''' </summary>
    Public Sub DirListBopListNew(ElistBox As ListBox)
        Dim BoylistPfad As String = GlobalV.GlobPfad & "\Boplisten"

        If DirAction(BoylistPfad, "exist") = 0 Then
            DirAction(BoylistPfad, "create")
        End If
        ElistBox.Items.Clear()
        Dim FilePfad As New DirectoryInfo(BoylistPfad)
        Dim Dateien As FileInfo() = FilePfad.GetFiles("*.*", SearchOption.TopDirectoryOnly)
        ElistBox.Items.AddRange(Dateien.Select(Function(f) f.Name).ToArray())

    End Sub

    ''' <summary>
    ''' Reads the same folder as DirListEntryListNew but always fills Form_Server.ListBox2.
    ''' </summary>
    Public Sub Filelist()
        Dim aktlistPath As String = GlobalV.GlobPfad + "\Eingangslisten"
        If DirAction(aktlistPath, "exist") = 0 Then
            Exit Sub
        End If

        Form_Server.ListBox2.Items.Clear()
        Dim aktlistPfad As New DirectoryInfo(aktlistPath)
        Dim Dateien As FileInfo() = aktlistPfad.GetFiles("*.*", SearchOption.TopDirectoryOnly)
        Form_Server.ListBox2.Items.AddRange(Dateien.Select(Function(f) f.Name).ToArray())

    End Sub

    Public Sub FillFilelist(dirpfad As String, FillListBox As ListBox)
        If DirAction(dirpfad, "exist") = 0 Then
            Exit Sub
        End If

        FillListBox.Items.Clear()
        Dim Dateien As FileInfo() = New DirectoryInfo(dirpfad).GetFiles("*.*", SearchOption.TopDirectoryOnly)
        FillListBox.Items.AddRange(Dateien.Select(Function(f) f.Name).ToArray())

    End Sub

    ''' <summary>
    ''' Builds GlobSettingPfad\GlobSettingName with cfg, results and log subfolders; existing
    ''' folders are kept.
    ''' </summary>
    Public Sub NewSettingDir()
        Dim Setname As String = GlobalV.GlobSettingName
        Dim Setpath As String = GlobalV.GlobSettingPfad + "\" + Setname
        Dim SetCfg As String = Setpath + "\cfg"
        Dim SetLog As String = Setpath + "\log"
        Dim SetRes As String = Setpath + "\results"


        DirAction(Setpath, "create")
        DirAction(SetCfg, "create")
        DirAction(SetRes, "create")
        DirAction(SetLog, "create")

        ' Later code locates the setting's cfg folder through this global.
        GlobalV.GlobSettingDir = SetCfg
    End Sub


    ''' <summary>
    ''' Validates the three path fields in order and stops at the first empty one, returning False
    ''' after a message.
    ''' </summary>
    Public Function SaveOptionen() As Boolean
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

        GlobalV.GlobPfad = Form_Optionen.txt_grundpfad.Text


        ' GlobPfad is assigned before saving, so the INI routines see the new base path.
        IniSaveOptionen()
        IniSaveFTP()

        ' Clearing both flags marks the options as saved.
        GlobalV.GlobTxtChanged = False
        GlobalV.GlobOptionChange = False

        Return True
    End Function

    ''' <summary>
    ''' Closes every open MDI child and shows the options form maximized inside Frm_Main.
    ''' </summary>
    Public Sub loadOptionen()

        ' For Each runs over the MdiChildren array taken at the start, so closing forms in the
        ' loop does not disturb it.
        For Each f As Form In Frm_Main.MdiChildren
            f.Close()
        Next

        With Form_Optionen
            .MdiParent = Frm_Main
            .Show()
            .WindowState = FormWindowState.Maximized
        End With
    End Sub

    ''' <summary>
    ''' Copies with overwrite; the error message always names accServer.exe, whatever path was
    ''' given.
    ''' </summary>
    Public Function FileCopyRename(ServPfad As String, Rename As String) As Boolean

        Try
            My.Computer.FileSystem.CopyFile(ServPfad, Rename, True)

            Return True
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorcopy + ": accServer.exe", "ACC-ServerManager")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same copy with overwrite as FileCopyRename, with a message naming the options instead.
    ''' </summary>
    Public Function OptCopyRename(OptPfadSource As String, OptPfadDest As String) As Boolean

        Try
            My.Computer.FileSystem.CopyFile(OptPfadSource, OptPfadDest, True)

            Return True
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorcopy + ": Optionen", "ACC-ServerManager")
            Return False
        End Try

    End Function

    Public Sub DListSettings(ELIstBoy As ListBox)
        Dim PfadPasserver As String = GlobalV.GlobSettingPfad

        If PfadPasserver <> "" Then
            ELIstBoy.Items.Clear()
            Dim ServerPfad As New DirectoryInfo(PfadPasserver)
            Dim Server__ As DirectoryInfo() = ServerPfad.GetDirectories()
            ELIstBoy.Items.AddRange(Server__.Select(Function(f) f.Name).ToArray())
        End If

    End Sub
    Public Sub FListResults(ELIstBoy As ListBox, Dirpfad As String)
        If DirAction(Dirpfad, "exist") = 0 Then
            Exit Sub
        End If

        ELIstBoy.Items.Clear()
        Dim Dateien As FileInfo() = New DirectoryInfo(Dirpfad).GetFiles("*.*", SearchOption.TopDirectoryOnly)
        ELIstBoy.Items.AddRange(Dateien.Select(Function(f) f.Name).ToArray())

    End Sub

    ''' <summary>
    ''' Splits a path with the late-bound COM Scripting.FileSystemObject; for "C:\a\b.txt" it gives
    ''' "C:", "C:\a", "b.txt", "b" and "txt".
    ''' </summary>
    Public Function PfadZerlegen(Pfad As String) As Pfadteile
        ' Gibt Laufwerk, Pfad, Dateiname mit Ext, Dateiname ohne Ext und Erweiterung zurück
        Dim objFSO As Object
        Dim pfadt As New Pfadteile

        ' Late binding needs Option Strict Off and a Windows system where the Scripting COM class
        ' is registered.
        objFSO = CreateObject("Scripting.FileSystemObject")

        pfadt.Laufwerksbuchstabe = objFSO.GetDriveName(Pfad)
        pfadt.Ordnerpfad = objFSO.GetParentFolderName(Pfad)
        pfadt.DateinameMitErweiterung = objFSO.GetFileName(Pfad)
        pfadt.DateinameOhneErweiterung = objFSO.GetBaseName(Pfad)
        pfadt.Erweiterung = objFSO.GetExtensionName(Pfad)
        objFSO = Nothing

        Return pfadt

    End Function

    ''' <summary>
    ''' Shifts numbered files up by one: with "log" and ".txt" it deletes log5.txt, then renames
    ''' log4 to log5, log3 to log4, log2 to log3 and log1 to log2.
    ''' </summary>
    Public Sub MultiFileName(Pfad As String, MFilname As String, FEnd As String)
        Dim Zaehler As Integer
        Dim F1 As String
        Dim F2 As String
        Dim F2n As String

        ' Counting down frees each target name before it is used; counting up would make
        ' RenameFile fail on an existing destination.
        For Zaehler = 4 To 1 Step -1
            F1 = Pfad & "\" & MFilname & Zaehler & FEnd
            F2 = Pfad & "\" & MFilname & (Zaehler + 1) & FEnd
            F2n = MFilname & (Zaehler + 1) & FEnd

            If Zaehler = 4 Then
                If FileAction(F2, "exist") = 1 Then
                    FileAction(F2, "delete")
                End If
            End If

            If FileAction(F1, "exist") = 1 Then
                ' RenameFile takes only the new name, not a path, hence F2n instead of F2.
                My.Computer.FileSystem.RenameFile(F1, F2n)
                ' After a successful rename F1 no longer exists, so this delete finds nothing and
                ' returns 0.
                FileAction(F1, "delete")
            End If

        Next

    End Sub


End Module
End Namespace
