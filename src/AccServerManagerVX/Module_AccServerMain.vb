Imports System.Globalization
Imports System.IO

Namespace AccServerManagerVX
''' <summary>
''' The list of running game servers (Tab_RunServer), kept in GlobAccServerPfad\RunServer.xml so
''' that it survives a restart of the manager. ServerName holds the setting folder's name.
''' </summary>
Module Module_AccServerMain
    Public DSet_RunServer2 As New DSet_RunServer

    Public Sub RunningServer_init()
        RunServerRead()
        RunServerStatus()
    End Sub

    Public Sub RunServerSave()
        Try
            ' A server folder just chosen in Optionen is only created at the next start.
            DirAction(GlobAccServerPfad, "create")
            DSet_RunServer2.WriteXml(GlobAccServerPfad & "\RunServer.xml")
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " RunServerSave ", "ACC-ServerManager")
        End Try
    End Sub

    Public Sub RunServerRead()
        Try
            Dim path As String = GlobAccServerPfad & "\RunServer.xml"
            ' A missing file is not an error; the list stays empty.
            If FileAction(path, "exist") = 1 Then
                DSet_RunServer2.Clear()
                DSet_RunServer2.ReadXml(path)
            End If
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errorprozedur & " RunServerRead ", "ACC-ServerManager")
        End Try
    End Sub

    ''' <summary>
    ''' Drops every row whose PID is no longer a running accServer and counts the rest.
    ''' </summary>
    Public Sub RunServerStatus()
        Dim tab As DSet_RunServer.Tab_RunServerDataTable = DSet_RunServer2.Tab_RunServer
        For i = tab.Rows.Count - 1 To 0 Step -1
            If tab(i).IsPIDNull OrElse Not IsNumeric(tab(i).PID) OrElse Not RunningAccServerExist(CInt(tab(i).PID)) Then tab.Rows.RemoveAt(i)
        Next
        GlobServerGesamtStartet = tab.Rows.Count
    End Sub

    Public Function RunningAccServerExist(ProcessId As Integer) As Boolean
        Dim Anzahl As Integer
        Return Process_Aktiv("accServer", ProcessId, Anzahl)
    End Function

    Public Sub Status_ServerRunAdd()
        ServerRunAddRow(GlobServerPId, GlobServerName, GlobServerLobbyName, GlobServerExeName, GlobServerTCP, GlobServerUDP)
    End Sub

    Public Sub Status_ServerRunAddAutostart()
        ServerRunAddRow(GlobAutoStServerPId, GlobAutoStServerName, GlobAutoStServerLobbyName, GlobAutoStServerExeName, GlobAutoStServerTCP, GlobAutoStServerUDP)
    End Sub

    Private Sub ServerRunAddRow(PID As Integer, ServerName As String, Lobbyname As String, ServerExe As String, TCP As String, UDP As String)
        DSet_RunServer2.Tab_RunServer.AddTab_RunServerRow(PID, ServerName, Lobbyname, ServerExe, DateTime.Now.ToString("dd.MM.yyy HH:mm:ss"), True, TCP, UDP, "0")
        GlobServerGesamtStartet = DSet_RunServer2.Tab_RunServer.Rows.Count
    End Sub

    Public Sub Status_ServerRunDelete(PID As Integer, ServerName As String)
        Dim tab As DSet_RunServer.Tab_RunServerDataTable = DSet_RunServer2.Tab_RunServer
        For i = tab.Rows.Count - 1 To 0 Step -1
            If tab(i).PID = CStr(PID) Then tab.Rows.RemoveAt(i)
        Next
        GlobServerGesamtStartet = tab.Rows.Count
    End Sub

    ''' <summary>
    ''' Stops one listed server; only a process named accServer is killed, so a reused PID cannot
    ''' end another program.
    ''' </summary>
    Public Sub RunserverListStop(PID As Integer, ServerName As String)
        Try
            Using p As Process = Process.GetProcessById(PID)
                If p.ProcessName = "accServer" Then
                    p.Kill()
                    p.WaitForExit()
                End If
            End Using
        Catch ex As Exception
        End Try
        Status_ServerRunDelete(PID, ServerName)
        PIDSave(ServerName, 0)
        RunServerSave()
        Log_AccServer("Server Stopp - " & DateTime.Now.ToString("dd.MM.yyy HH:mm:ss") & " - Server " & ServerName)
    End Sub

    Public Sub RunserverStopAll()
        Dim tab As DSet_RunServer.Tab_RunServerDataTable = DSet_RunServer2.Tab_RunServer
        For i = tab.Rows.Count - 1 To 0 Step -1
            RunserverListStop(CInt(tab(i).PID), tab(i).ServerName)
        Next
    End Sub

    ''' <summary>
    ''' Sets the PID in every setting's Server.ini back to 0.
    ''' </summary>
    Public Function ServerIniReset() As Boolean
        Try
            For Each d As String In Directory.GetDirectories(GlobSettingPfad)
                If File.Exists(d & "\Server.ini") Then PIDSave(Path.GetFileName(d), 0)
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads a date as the program writes it into Server.ini ("#yyyy-M-d  H:m:ss#") or as text
    ''' of the given culture ("" = the current one).
    ''' </summary>
    Public Function DateParsing(DateText As String, CultureName As String) As Date
        Dim s As String = DateText.Trim("#"c, " "c)
        Dim d As Date
        If Date.TryParseExact(s, "yyyy-M-d  H:m:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return Date.Parse(s, If(CultureName = "", CultureInfo.CurrentCulture, New CultureInfo(CultureName)))
    End Function
End Module
End Namespace
