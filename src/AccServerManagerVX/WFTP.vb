' Pushes a local ACC server setup to a remote FTP host and pulls result files back with FluentFTP,
' reporting every step as a line in Form_Server.ListBox6. Both functions first call iniLoadFTP and
' then read connection and folder settings from GlobFTParry by fixed index, so that array's order
' is shared state between them. The upload copies the server executable, the JSON config files and
' the car livery folder, each only when its checkbox on Form_Server is ticked. The download
' fetches everything listed under the remote results folder and can then delete it after a
' confirmation. Each function opens one FtpClient, runs its steps in order, disconnects at the
' end, and returns early if the connection fails.
Imports FluentFTP
Imports System.IO
Imports System.Net

Namespace AccServerManagerVX
Module WFTP

    ''' <summary>
    ''' Returns no value, so callers learn the outcome only from the ListBox6 log. Each file is
    ''' handled in its own guarded step, so one failed upload does not stop the ones after it.
    ''' </summary>
    Public Function FluentFtpUploadNew()

        Dim FtpUser As String
        Dim FtpPassword As String
        Dim FtpURL As String
        Dim FtpDirectory As String
        Dim FtpCfgDirectory As String
        Dim FtpResultsDirectory As String
        Dim FtpPort As String
        Dim LocalJsonFilePathName As String
        Dim LocalJsonFileName As String
        Dim LocalJsonSettingsFileName As String
        Dim LocalJsonEventFileName As String
        Dim LocalJsonEntrylistFileName As String
        Dim LocalJsonEventRulesFileName As String
        Dim LocalJsonBoPFileName As String
        Dim LocalJsonAssistRulesFileName As String
        Dim LocalAccServerExe As String
        Dim LocalJsonCarLiveryFilePathName As String
        Dim LocalJsonCarLiveryFile As String
        Dim RemoteJsonCarLiveryFile As String
        Dim FtpCarDirectory As String

        ' iniLoadFTP has to run before GlobFTParry is read. Both functions rely on this index
        ' order: 0 user, 1 password, 2 host, 3 server folder, 4 cfg folder, 5 results folder, 6
        ' car folder, 7 port.
        Call iniLoadFTP()
        ' Builds the local cfg folder from two globals. For example, GlobSettingPfad "C:\Acc" and
        ' GlobSettingName "Race1" give "C:\Acc\Race1\cfg", and then "C:\Acc\Race1\cfg\event.json".
        LocalJsonFilePathName = GlobSettingPfad & "\" & GlobSettingName & "\cfg"
        LocalJsonFileName = LocalJsonFilePathName & "\configuration.json"
        LocalJsonSettingsFileName = LocalJsonFilePathName & "\settings.json"
        LocalJsonEventFileName = LocalJsonFilePathName & "\event.json"
        LocalJsonEntrylistFileName = LocalJsonFilePathName & "\entrylist.json"
        LocalJsonEventRulesFileName = LocalJsonFilePathName & "\eventRules.json"
        LocalJsonBoPFileName = LocalJsonFilePathName & "\bop.json"
        LocalJsonAssistRulesFileName = LocalJsonFilePathName & "\assistRules.json"
        LocalAccServerExe = GlobAccServerPfad & "\accServer.exe"
        ' Treated as a folder, and every file directly inside it is uploaded in the car step
        ' further down.
        LocalJsonCarLiveryFilePathName = GlobCarLiverySettings
        FtpUser = GlobFTParry(0)
        FtpPassword = GlobFTParry(1)
        FtpURL = GlobFTParry(2)
        FtpDirectory = GlobFTParry(3)
        FtpCfgDirectory = GlobFTParry(4)
        FtpResultsDirectory = GlobFTParry(5)
        FtpCarDirectory = GlobFTParry(6)
        ' The port stays a String here and is converted to a number only when it is assigned to
        ' client.Port.
        FtpPort = GlobFTParry(7)


        Dim RemoteAccServerExe As String
        Dim RemoteJsonFileName As String
        Dim RemoteJsonSettingsFileName As String
        Dim RemoteJsonEventFileName As String
        Dim RemoteJsonEventRulesFileName As String
        Dim RemoteJsonEntrylistFileName As String
        Dim RemoteJsonBoPFileName As String
        Dim RemoteJsonAssistRulesFileName As String

        ' Remote paths are plain concatenations with no separator added, so the folder settings
        ' must end with "/". "/server/cfg/" gives "/server/cfg/event.json", but "/server/cfg"
        ' would give "/server/cfgevent.json".
        RemoteAccServerExe = FtpDirectory & "accserver.exe"
        RemoteJsonFileName = FtpCfgDirectory & "configuration.json"
        RemoteJsonSettingsFileName = FtpCfgDirectory & "settings.json"
        RemoteJsonEventFileName = FtpCfgDirectory & "event.json"
        RemoteJsonEventRulesFileName = FtpCfgDirectory & "eventRules.json"
        RemoteJsonEntrylistFileName = FtpCfgDirectory & "entrylist.json"
        RemoteJsonBoPFileName = FtpCfgDirectory & "bop.json"
        RemoteJsonAssistRulesFileName = FtpCfgDirectory & "assistRules.json"

        ' This one client and connection are reused for every upload below, and it is closed only
        ' at the end of the function.
        Dim client As New FtpClient(FtpURL)
        client.Credentials = New NetworkCredential(FtpUser, FtpPassword)


        Try
            ' Host and port are set inside the Try. A port string that is not a number fails to
            ' convert here and is reported the same way as a failed connect.
            client.Host = FtpURL
            client.Port = FtpPort
            client.Connect()
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnectet)
            Form_Server.ListBox6.Items.Add("FTP-Server: " & FtpURL & ":" & FtpPort)
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnecterror)
            Form_Server.ListBox6.Items.Add("FTP-Server: " & FtpURL & ":" & FtpPort)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.checkinternet)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftptransfercancel)
            ' Leaves before any upload runs, so nothing has to be disconnected on this path.
            Exit Function
        End Try

        ' A second check after Connect returns without an exception. If the client still reports
        ' no connection, the function stops before any transfer.
        If client.IsConnected Then
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpisconnectet)
            Form_Server.ListBox6.Items.Add("FTP-Server: " & FtpURL & ":" & FtpPort)
        Else
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnecterror)
            Form_Server.ListBox6.Items.Add("FTP-Server: " & FtpURL & ":" & FtpPort)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdisconnectet)
            Exit Function
        End If


        ' Every upload block follows the same gate: checkbox ticked, local file present
        ' (FileAction returns 1), remote folder present, then upload. A missing local file is
        ' skipped silently, with no log line.
        Try
            If Form_Server.Chb_Accs.Checked = True Then
                If FileAction(LocalAccServerExe, "exist") = 1 Then
                    If client.DirectoryExists(FtpDirectory) Then
                        ' RetryAttempts limits how often FtpVerify.Retry re-sends the file after a
                        ' failed verification, here at most 3 times.
                        client.RetryAttempts = 3
                        ' The fourth argument, False, means missing remote folders are not
                        ' created, which is why DirectoryExists is checked first. Any status other
                        ' than Failed, including Skipped, is logged as a success.
                        Dim status As FtpStatus = client.UploadFile(LocalAccServerExe, RemoteAccServerExe, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalAccServerExe & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalAccServerExe & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalAccServerExe & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try


        Try
            If Form_Server.Chb_Config.Checked = True Then
                If FileAction(LocalJsonFileName, "exist") = 1 Then
                    ' The cfg folder is checked again for each file, so the same "folder missing"
                    ' message can appear once per ticked config file.
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonFileName, RemoteJsonFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try


        Try
            If Form_Server.Chb_Settings.Checked = True Then
                If FileAction(LocalJsonSettingsFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        ' settings.json is the only config file uploaded with FtpVerify.None. It
                        ' gets no verification and no retries, so the RetryAttempts setting on the
                        ' line above has no effect here.
                        Dim status As FtpStatus = client.UploadFile(LocalJsonSettingsFileName, RemoteJsonSettingsFileName, FtpRemoteExists.NoCheck, False, FtpVerify.None)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonSettingsFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonSettingsFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonSettingsFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try


        Try
            If Form_Server.Chb_Events.Checked = True Then
                If FileAction(LocalJsonEventFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonEventFileName, RemoteJsonEventFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try

        Try
            If Form_Server.Chb_EventRules.Checked = True Then
                If FileAction(LocalJsonEventRulesFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonEventRulesFileName, RemoteJsonEventRulesFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventRulesFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventRulesFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEventRulesFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try

        ' The remote entrylist.json is deleted before the checkbox is even checked, and any error
        ' is ignored, for example when no remote copy exists. If Chb_EListeaktiv is unticked, the
        ' server is left with no entrylist.json at all.
        Try
            client.DeleteFile(RemoteJsonEntrylistFileName)

        Catch ex As Exception

        End Try

        Try
            If Form_Server.Chb_EListeaktiv.Checked = True Then
                If FileAction(LocalJsonEntrylistFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonEntrylistFileName, RemoteJsonEntrylistFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEntrylistFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEntrylistFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonEntrylistFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try

        Try
            ' Like the entry list, the remote bop.json is always removed first, so an unticked
            ' Chb_BoPAktiv leaves no bop.json on the server.
            client.DeleteFile(RemoteJsonBoPFileName)

        Catch ex As Exception

        End Try

        'jetzt kommt bop
        Try
            If Form_Server.Chb_BoPAktiv.Checked = True Then
                If FileAction(LocalJsonBoPFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonBoPFileName, RemoteJsonBoPFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonBoPFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonBoPFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonBoPFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try

        Try
            If Form_Server.Chb_AssistR.Checked = True Then
                If FileAction(LocalJsonAssistRulesFileName, "exist") = 1 Then
                    If client.DirectoryExists(FtpCfgDirectory) Then
                        client.RetryAttempts = 3
                        Dim status As FtpStatus = client.UploadFile(LocalJsonAssistRulesFileName, RemoteJsonAssistRulesFileName, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                        If status = FtpStatus.Failed Then
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonAssistRulesFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonAssistRulesFileName & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                        End If
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCfgDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                End If
            End If
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & LocalJsonAssistRulesFileName & My.Resources.Resources_Lang.ftpuploadfailed & ".")
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpcheckfiles)
        End Try

        Try

            ' The car step has a separate rule. With the entry list active, the remote car folder
            ' is rebuilt from the local livery folder. With it inactive, the remote car folder is
            ' only removed.
            If Form_Server.Chb_Cars.Checked = True Then

                If Form_Server.Chb_EListeaktiv.Checked = True Then
                    Form_Server.ListBox6.Items.Add(" ")
                    Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcarsdir)
                    If client.DirectoryExists(FtpCarDirectory) Then
                        ' FluentFTP's DeleteDirectory removes the folder along with its contents.
                        ' Recreating it empty means the remote folder afterwards holds only the
                        ' files uploaded in this run.
                        client.DeleteDirectory(FtpCarDirectory)
                    End If
                    client.CreateDirectory(FtpCarDirectory)

                    ' Confirms the folder was actually created before uploading into it, because
                    ' the uploads below do not create missing folders.
                    If client.DirectoryExists(FtpCarDirectory) Then
                        ' Directory.GetFiles lists only files directly in the folder, not its
                        ' subfolders. The whole loop sits in one Try, so an exception on one file
                        ' stops the files after it.
                        For Each foundFile As String In IO.Directory.GetFiles(LocalJsonCarLiveryFilePathName)

                            ' Rebuilds the same path as foundFile from the folder and the bare
                            ' file name.
                            LocalJsonCarLiveryFile = LocalJsonCarLiveryFilePathName & "\" & Path.GetFileName(foundFile)
                            ' Again joined without a separator, so the car folder setting must end
                            ' with "/".
                            RemoteJsonCarLiveryFile = FtpCarDirectory & Path.GetFileName(foundFile)

                            client.RetryAttempts = 3
                            Dim status As FtpStatus = client.UploadFile(LocalJsonCarLiveryFile, RemoteJsonCarLiveryFile, FtpRemoteExists.NoCheck, False, FtpVerify.Retry)
                            If status = FtpStatus.Failed Then
                                ' Unlike the other blocks, this log line shows the remote path
                                ' rather than the local one.
                                Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & RemoteJsonCarLiveryFile & My.Resources.Resources_Lang.ftpuploadfailed & ".")
                            Else
                                Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & RemoteJsonCarLiveryFile & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                            End If

                        Next
                    Else
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpCarDirectory & " " & My.Resources.Resources_Lang.ftpdirnoexist)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadcancel)
                    End If
                Else
                    If client.DirectoryExists(FtpCarDirectory) Then
                        client.DeleteDirectory(FtpCarDirectory)
                    End If
                End If
            End If
        Catch ex As Exception
            ' This catch logs the exception message itself, whereas the per-file catches above log
            ' a fixed text.
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpuploadfrom & " " & ex.Message)
        End Try
        ' Reached whenever the connection succeeded, because every step above catches its own
        ' errors.
        client.Disconnect()
        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnectends)
        Form_Server.ListBox6.Items.Add("")


    End Function

    ''' <summary>
    ''' Downloads every entry listed under the remote results folder into the local results folder.
    ''' If confirmed, it then deletes those remote entries. Like the upload, it returns no value and
    ''' reports only through ListBox6.
    ''' </summary>
    Public Function FluentFtpDownloadNew()
        Dim FtpUser As String
        Dim FtpPassword As String
        Dim FtpURL As String
        Dim FtpDirectory As String
        Dim FtpCfgDirectory As String
        Dim FtpResultsDirectory As String
        Dim FtpCarDirectory As String
        Dim FtpPort As String
        Dim LocalDirectory As String
        Dim LocalJsonResultsFile As String
        Dim RemoteResultsFile As String

        Call iniLoadFTP()

        ' Ends with a backslash so that itm.Name can be appended directly. The folder is never
        ' created here; if it is missing, each download is refused.
        LocalDirectory = GlobSettingPfad & "\" & GlobSettingName & "\results\"
        FtpUser = GlobFTParry(0)
        FtpPassword = GlobFTParry(1)
        FtpURL = GlobFTParry(2)
        FtpPort = GlobFTParry(7)
        FtpDirectory = GlobFTParry(3)
        FtpCfgDirectory = GlobFTParry(4)
        FtpResultsDirectory = GlobFTParry(5)
        FtpCarDirectory = GlobFTParry(6)
        Dim RemoteAccServerExe As String = FtpDirectory & "accserver.exe"

        ' The delete confirmation is asked before connecting, and only when Chb_FtpDelLeaderboard
        ' is ticked. Otherwise deletion stays off.
        Dim Ftpdelresults As Boolean = False
        If Form_Server.Chb_FtpDelLeaderboard.Checked = True Then
            ' A YesNo box returns only Yes or No, so the Case Else branch never does anything.
            Select Case MessageBox.Show(My.Resources.Resources_Lang.ftpdelleaderbordfiles, "ACC-ServerManager", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Ftpdelresults = True
                Case System.Windows.Forms.DialogResult.No
                    Ftpdelresults = False
                Case Else

            End Select
        Else
            Ftpdelresults = False
        End If


        Dim client As New FtpClient(FtpURL)
        client.Credentials = New NetworkCredential(FtpUser, FtpPassword)

        Try
            client.Host = FtpURL
            ' As in the upload, a non-numeric port fails to convert inside this Try and is logged
            ' as a connect error.
            client.Port = FtpPort
            client.Connect()
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnectet)
        Catch ex As Exception
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnecterror)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.checkinternet)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftptransfercancel)
            Exit Function
        End Try

        If client.IsConnected Then
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpisconnectet)
        Else
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnecterror)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpconnectends)
            ' Returns without calling Disconnect, since the client reports no open connection.
            Exit Function
        End If


        If Form_Server.Chb_FtpLeaderBoard.Checked = True Then
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdownlprepared)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdirread & " " & FtpResultsDirectory)

            ' GetListing sits outside any Try, so a listing error leaves the function with the
            ' exception and skips the Disconnect at the end. The Recursive option also returns
            ' entries from subfolders.
            Dim listing() As FtpListItem = client.GetListing(FtpResultsDirectory, FtpListOption.Recursive)
            For Each itm In listing
                ' Entries whose full remote path is 5 characters or fewer are skipped and logged
                ' as ignored. For example, "/a/b" (4 characters) is skipped, while "/res/x.json"
                ' is processed.
                If Len(itm.FullName) > 5 Then
                    ' These two variables hold the opposite of what their names suggest.
                    ' LocalJsonResultsFile receives the remote full path, and RemoteResultsFile
                    ' receives the local target path.
                    LocalJsonResultsFile = itm.FullName
                    ' The local target uses only itm.Name, so subfolder structure is flattened.
                    ' "/results/a/x.json" and "/results/b/x.json" would both go to
                    ' "...\results\x.json".
                    RemoteResultsFile = LocalDirectory & itm.Name
                    Try
                        ' The local folder and the remote folder are both checked again for every
                        ' entry.
                        If DirAction(LocalDirectory, "exist") = 1 Then
                            If client.DirectoryExists(FtpResultsDirectory) Then
                                client.RetryAttempts = 3
                                ' FluentFTP's DownloadFile takes the local path first and the
                                ' remote path second. With FtpLocalExists.Append, an existing
                                ' local file is continued rather than replaced. The returned
                                ' status is not read, so success is logged unless an exception is
                                ' thrown.
                                client.DownloadFile(RemoteResultsFile, LocalJsonResultsFile, FtpLocalExists.Append, FtpVerify.Retry)
                                Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdownlfile & " " & LocalJsonResultsFile & " " & My.Resources.Resources_Lang.ftpuploadsuccessfully)
                            Else
                                Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & FtpResultsDirectory & My.Resources.Resources_Lang.ftpdirnoexist)
                                Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdownlcancel)
                            End If
                        Else
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdir & LocalDirectory & My.Resources.Resources_Lang.ftpdirpcnoexist)
                            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdownlcancel)
                        End If
                    Catch ex As Exception
                        ' Each entry has its own Try, so one failed download is logged and the
                        ' loop moves on to the next entry.
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdownlfile & " " & LocalJsonResultsFile & " " & My.Resources.Resources_Lang.ftpuploadfailed)
                    End Try

                Else
                    Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpfileignored & " " & itm.FullName)
                End If

            Next
        End If
        Form_Server.ListBox6.Items.Add(" ")

        ' Deletion depends only on the earlier confirmation. It runs whether or not
        ' Chb_FtpLeaderBoard was ticked and whatever the downloads did.
        If Ftpdelresults = True Then
            'LEADERBOARD löschen

            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpprepardeletefiles)
            Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdirread & FtpResultsDirectory)
            ' Takes a fresh recursive listing after the downloads, with the same 5-character
            ' filter, so deletion covers what is present on the server now.
            Dim listing() As FtpListItem = client.GetListing(FtpResultsDirectory, FtpListOption.Recursive)
            For Each itm In listing
                If Len(itm.FullName) > 5 Then
                    LocalJsonResultsFile = itm.FullName
                    Try
                        ' Each delete is tried on its own, so a failure is logged and the
                        ' remaining entries are still processed.
                        client.DeleteFile(LocalJsonResultsFile)
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpfile & LocalJsonResultsFile & My.Resources.Resources_Lang.ftpfiledelsuccessfully)

                    Catch ex As Exception
                        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpfiledelete & " " & LocalJsonResultsFile & My.Resources.Resources_Lang.ftpuploadfailed)
                    End Try
                Else
                    Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpfiledeleteignored & " " & itm.Name)
                End If
            Next
        End If

        ' Closes the connection after both passes and logs the disconnect message; the upload logs
        ' a different text at its end.
        client.Disconnect()
        Form_Server.ListBox6.Items.Add(My.Resources.Resources_Lang.ftpdisconnectet)
        Form_Server.ListBox6.Items.Add("")

    End Function
End Module
End Namespace
