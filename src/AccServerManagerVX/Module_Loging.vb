' Appends lines to log files in GlobalV.GlobACCLoggingPfad, each the current time, a colon, a tab,
' the message and a line feed. Log_AccServer always writes ACCSM.log and lets write errors reach
' the caller; Log_AccSM writes ACCSM2.log only while GlobalV.GlobAccsmLogging is set and ignores
' any error.
Imports Microsoft.VisualBasic.ApplicationServices

Namespace AccServerManagerVX
Module Module_Loging


#Region "Log_AccServer"
    ''' <summary>
    ''' LogAcc Server  -  Speichert die Logdaten des ACCServers in eigener Datei
    ''' </summary>
    ''' <param name="LogMsg">LogMessage</param>
    Public Sub Log_AccServer(ByVal LogMsg As String)
        Dim LogFile As String = GlobalV.GlobACCLoggingPfad & "\ACCSM.log"

        Dim fulltext As String = DateTime.Now.ToString & ": " & vbTab & LogMsg & vbLf
        My.Computer.FileSystem.WriteAllText(LogFile, fulltext, True)

    End Sub

    Public Sub Log_AccSM(ByVal LogMsg As String)
        Dim LogFile As String = GlobalV.GlobACCLoggingPfad & "\ACCSM2.log"

        Dim fulltext As String = DateTime.Now.ToString & ": " & vbTab & LogMsg & vbLf
        Try
            If GlobalV.GlobAccsmLogging Then
                My.Computer.FileSystem.WriteAllText(LogFile, fulltext, True)
            End If
        Catch ex As Exception

        End Try


    End Sub


#End Region

End Module
End Namespace
