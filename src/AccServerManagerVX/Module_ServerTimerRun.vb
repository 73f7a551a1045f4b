' Runs the timed server schedule and saves it to XML. ST_ServerStart goes through each row of the
' AutoRunServer table, which holds a start time, stop time and PID for each row. It starts a
' server through TimingServerStart when the row's window opens, and kills the process when the
' window has passed. TimingServerStart launches accServer.exe from the chosen settings folder and
' hands the new process Id back through GlobServerPId, which the caller then writes into the row.
' TimeServerSave and TimeServerRead write a DataSet to TimerServer.xml and read it back.
Imports System.Data
Imports System.IO
Imports System.Diagnostics

Namespace AccServerManagerVX
Module Module_ServerTimerRun
    Dim ServPId As String
    Dim ServerExeName As String
    ''' <summary>
    ''' This table is shared across calls. It is filled only when ST_ServerStart sees
    ''' GlobChangeServerAdd set to True, so it stays empty until that happens, and each change to it
    ''' is written back through the adapter.
    ''' </summary>
    Private TAB_ServerTimeStart As New DSet_ServerTimer.Tab_AutoRunServerDataTable
    Private ServerTimeStartTA As New DSet_ServerTimerTableAdapters.AutoRunServerTA

    Public Sub ST_ServerStart()
        If GlobChangeServerAdd = True Then
            ' Reloads the table only after the flag says rows have changed, then clears the flag
            ' so later calls reuse the loaded rows.
            ServerTimeStartTA.Fill(TAB_ServerTimeStart)
            GlobChangeServerAdd = False
        End If

        Dim serverPID As String
        Dim iPId As Integer

        Dim iServername As String
        Dim iLobbyname As String
        Dim iStartTime As Date
        Dim iStoppTime As Date
        Dim dateTime_now As Date
        Dim ServerStatus As Integer
        Dim iFor As Integer = TAB_ServerTimeStart.Rows.Count
        If iFor = 0 Then
            Return
        End If

        For i As Integer = iFor - 1 To 0 Step -1

            serverPID = TAB_ServerTimeStart.Rows(i).Item("PID")
            ' An empty PID means no server was started for this row. It becomes 0, which selects
            ' the start case below.
            If serverPID = "" Then
                iPId = 0
            Else
                iPId = Integer.Parse(serverPID)
            End If
            Dim PID As Integer = TAB_ServerTimeStart.Rows(i).Item("PID")
            iServername = TAB_ServerTimeStart.Rows(i).Item("Servername")
            iLobbyname = TAB_ServerTimeStart.Rows(i).Item("Lobbyname")
            iStartTime = TAB_ServerTimeStart.Rows(i).Item("Start")
            iStoppTime = TAB_ServerTimeStart.Rows(i).Item("Stopp")
            dateTime_now = Date.Now

            ' Select Case True runs the first case whose condition is True. All comparisons are
            ' strict, so a time exactly equal to Start or Stopp matches none of the cases and
            ' nothing happens on that call.
            Select Case True

                Case dateTime_now > iStartTime And dateTime_now < iStoppTime And iPId = 0

                    ' The settings are read before the start and saved after it, so the server
                    ' starts with this row's server name in effect.
                    InI.IniServRenameRead(iServername)
                    Dim iStarted As Boolean = TimingServerStart(iServername)
                    InI.IniServRenameSave(iServername)

                    If iStarted Then
                        Log_AccServer("Timing ServerStart - " & iServername & " -  Server start")
                        ' The PID comes from the global set by TimingServerStart. Storing it makes
                        ' the next call take the running-server case instead of starting the
                        ' server again.
                        TAB_ServerTimeStart.Rows(i).Item("PID") = GlobServerPId
                        ServerTimeStartTA.Update(TAB_ServerTimeStart)
                        GlobChangeServerStatus = True
                    End If

                ' Checks the stored PID only while no autostart or stop-all is running.
                Case dateTime_now > iStartTime And dateTime_now < iStoppTime And iPId > 0
                    If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then
                        If Process_Aktiv("accServer", iPId, ServerStatus) = False Then
                            GlobServerPId = -1
                            TAB_ServerTimeStart.Rows(i).Item("PID") = -1
                            ' If the server has died, setting Stopp to Start closes the window. On
                            ' later calls the past-stop case applies, but a PID of -1 is not
                            ' greater than 0, so nothing is killed.
                            TAB_ServerTimeStart.Rows(i).Item("Stopp") = iStartTime
                            ServerTimeStartTA.Update(TAB_ServerTimeStart)
                            GlobChangeServerStatus = True
                            Log_AccServer("Timing - Server '" & iServername & "' - " & My.Resources.Resources_Lang.ServerRunningCancel)
                        End If
                    End If
                Case dateTime_now > iStartTime And dateTime_now > iStoppTime

                    If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then
                        Try
                            ' Kills the process only if that Id still belongs to accServer. In
                            ' either case the row is then cleared to PID 0 with an empty Status,
                            ' and the run entry is removed.
                            If TAB_ServerTimeStart.Rows(i).Item("PID") > 0 Then
                                Using processe As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessById(iPId)
                                    If processe.ProcessName = "accServer" Then
                                        processe.Kill()
                                        processe.WaitForExit()
                                    End If
                                End Using
                                TAB_ServerTimeStart.Rows(i).Item("PID") = 0
                                TAB_ServerTimeStart.Rows(i).Item("Status") = ""
                                ServerTimeStartTA.Update(TAB_ServerTimeStart)
                                Status_ServerRunDelete(iPId, iServername)
                                GlobServerPId = 0
                                GlobChangeServerStatus = True
                                Log_AccServer("Timing - Server '" & iServername & "' - Server stopp")
                            End If

                        Catch ex As Exception
                            ' GetProcessById throws when no process has that Id. This path then
                            ' records the row as stopped without killing anything.
                            TAB_ServerTimeStart.Rows(i).Item("PID") = 0
                            ServerTimeStartTA.Update(TAB_ServerTimeStart)
                            GlobChangeServerStatus = True
                            RunServerSave()
                        End Try
                    End If

                ' The window has not opened yet, so nothing is done.
                Case dateTime_now < iStartTime And dateTime_now < iStoppTime

            End Select
        Next


    End Sub

    ''' <summary>
    ''' Returns True only after the process has started and its Id has been stored. It returns False
    ''' when accServer.exe or the settings folder is missing, or when an exception occurs. When an
    ''' autostart or stop-all is running, it logs and falls through to the Boolean default, False.
    ''' </summary>
    Public Function TimingServerStart(StartSettingsName As String) As Boolean

        If GlobServerAutostartIsRunning = False And GlobServerAllStoppsIsRunning = False Then

            Try
                Dim ReturnValue As Integer = FileAction(GlobAccServerPfad & "\accServer.exe", "exist")
                If ReturnValue = 0 Then
                    Log_AccServer("Timing - Server " & My.Resources.Resources_Lang.noaccserverexeserverstart)
                    Return False
                End If
                Dim strExecutable As String = GlobSettingPfad & "\" & StartSettingsName
                Dim process As New Process
                Dim ReturnValue1 As Integer = DirAction(strExecutable, "exist")
                If ReturnValue1 = 0 Then
                    Log_AccServer("Timing - Server " & My.Resources.Resources_Lang.settingnofindserverstart)
                    Return False
                End If
                Dim strExecutable1 As String
                strExecutable1 = GlobAccServerPfad & "\accServer.exe"

                ' The settings folder becomes the working directory, so the server runs inside
                ' that folder.
                process.StartInfo.WorkingDirectory = strExecutable
                process.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                process.StartInfo.FileName = strExecutable1
                process.Start()

                '-----------------------------------

                Dim PId As Integer = process.Id.ToString()
                ' The Id is taken before Dispose. Disposing releases only this handle and does not
                ' end the server.
                ServPId = PId
                GlobServerPId = PId
                process.Dispose()

                GlobServerExeName = System.IO.Path.GetFileName(strExecutable1)
                Log_AccServer("Timing - Server '" & StartSettingsName & "' - " & My.Resources.Resources_Lang.serverstartok)

                Status_ServerRunAdd()

                RunServerSave()

                Return True
            Catch ex As Exception
                Log_AccServer("Timing - Server " & My.Resources.Resources_Lang.errormessage & " " & ex.Message)
                Return False
            End Try

        Else
            Log_AccSM(Date.Now.ToString("dd.MM.yyy HH:mm:ss ") & "Time_Serverstart geblockt - Autostart is running")
        End If

    End Function

    ''' <summary>
    ''' Writes the DataSet to TimerServer.xml under GlobPfad. A failure shows a message box and is
    ''' not passed on to the caller.
    ''' </summary>
    Public Sub TimeServerSave(sDataset As DataSet)
        Try
            Dim sPfadDefaultLobby As String = GlobPfad & "\TimerServer.xml"
            sDataset.WriteXml(sPfadDefaultLobby)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " " + "TimerServerSave " & "", "ACC-ServerManager")
        End Try
    End Sub

    Public Sub TimeServerRead(sDataset As DataSet)
        Try
            Dim sPfadDefaultLobby As String = GlobPfad & "\TimerServer.xml"
            ' Reads the file only when FileAction reports that it exists, so a missing file leaves
            ' the DataSet as it was.
            If FileAction(sPfadDefaultLobby, "exist") = 1 Then
                sDataset.ReadXml(sPfadDefaultLobby)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur + " " + "TimerServerRead " & "", "ACC-ServerManager")
        End Try
    End Sub

End Module
End Namespace
