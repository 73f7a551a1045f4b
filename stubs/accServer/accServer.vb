' Stand-in for the game's dedicated server accServer.exe (not the real server): started by the
' manager with the setting folder as working directory, it reads cfg\configuration.json and
' cfg\entrylist.json, writes log\server.log and runs until it is killed. Every driver of the
' entry list counts as an online client. Made native with mkbundle so the process is named
' "accServer" (see the README).
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading

Module accServer
    ' The manager writes its JSON files as UTF-16LE without BOM; other tools may write UTF-8.
    Function ReadJson(datei As String) As String
        If Not File.Exists(datei) Then Return ""
        Dim bytes As Byte() = File.ReadAllBytes(datei)
        If bytes.Length > 1 AndAlso bytes(1) = 0 Then Return Encoding.Unicode.GetString(bytes)
        Return Encoding.UTF8.GetString(bytes)
    End Function

    Sub LogLine(text As String)
        Directory.CreateDirectory("log")
        File.AppendAllText(Path.Combine("log", "server.log"), DateTime.Now.ToString("HH.mm.ss ") & text & vbCrLf)
    End Sub

    Sub Main()
        Dim config As String = ReadJson(Path.Combine("cfg", "configuration.json"))
        Dim tcp As String = Regex.Match(config, """tcpPort""\s*:\s*(\d+)").Groups(1).Value
        Dim udp As String = Regex.Match(config, """udpPort""\s*:\s*(\d+)").Groups(1).Value
        LogLine("Server starting in " & Directory.GetCurrentDirectory())
        LogLine("Listening on TCP " & tcp & " and UDP " & udp)
        Do
            Dim clients As Integer = Regex.Matches(ReadJson(Path.Combine("cfg", "entrylist.json")), """playerID""").Count
            LogLine("Updated clients: " & clients & " client(s) online")
            Thread.Sleep(5000)
        Loop
    End Sub
End Module
