Imports Newtonsoft.Json
Imports System.IO
Imports System.Net.Http

Namespace AccServerManagerVX
''' <summary>
''' Checks a licence serial against a built-in table and against a downloaded list, and records a
''' positive hit so it persists. BlackLizenz first reads Status5 from accmanager.ini, and a stored
''' value decoding to BLACK returns at once with no download. Otherwise it downloads vupdate.json,
''' Base64-decodes each entry and compares it with the serial. A match calls LizenzFileEdit, which
''' writes Status5 and re-encrypts Set4 in accsmlib.json. Results are status strings, and the
''' downloaded file is deleted before every return after the download.
''' </summary>
Module Module_Blacklist

    Function Blacklist(Serial As String, Version As String) As String

        ' Column 0 holds a serial and column 1 a version suffix including the leading " - ".
        Dim serialnr(10, 1) As String
        serialnr(0, 0) = ""
        serialnr(0, 1) = " - Professional"

        serialnr(1, 0) = "ACCSM-XXXXX-XXXXX-XXXXX-XXXXX"
        serialnr(1, 1) = " - Professional"

        ' Only rows 0 and 1 are compared, and both columns must match: Serial
        ' "ACCSM-XXXXX-XXXXX-XXXXX-XXXXX" with Version "Professional" returns OK, because the
        ' suffix lacks " - ".
        For i As Integer = 0 To 1
            If serialnr(i, 0) = Serial AndAlso serialnr(i, 1) = Version Then
                Return "BLACK"
            End If
        Next


        Return "OK"
    End Function

    Function BlackLizenz(Serial As String) As String
        Dim datipfad As String = GlobPfad & "\accmanager.ini"
        ' Status5 is stored Base64-encoded; anything that does not decode to BLACK, including the
        ' default, falls through to the online check.
        If Module_Base64.FromBase64(InI.INI_ReadValueFromFile("Configuration", "Status5", "NO", datipfad)) = "BLACK" Then
            Return "BLACK"
        Else
            Dim wClient As New Net.WebClient
            Dim vDateiLokal As String = GlobPfad & "\vupdate.json"
            Dim vDateiUrl As String = ""


            ' A stale vupdate.json is removed first, so the later existence check only sees a
            ' fresh download.
            If Module_Datei.FileAction(vDateiLokal, "exist") = 1 Then
                Module_Datei.FileAction(vDateiLokal, "delete")
            End If
            ' vDateiUrl stays empty when GlobLizenzVersion is neither of these values.
            If GlobLizenzVersion = "Professional" Then
                vDateiUrl = "https://downloads.example/50_accservermanager_pro/vupdate.json"
            ElseIf GlobLizenzVersion = "Premium" Then
                vDateiUrl = "https://downloads.example/50_accservermanager_pro/vupdate.json"
            End If

            Try
                wClient.DownloadFile(vDateiUrl, vDateiLokal)
            Catch ex As Exception
                If Module_Datei.FileAction(vDateiLokal, "exist") = 1 Then
                    Module_Datei.FileAction(vDateiLokal, "delete")
                End If
                Return "FAILDL"
            End Try

            Dim vDateiCheck As String = GlobPfad & "\vupdate.json"
            ' Covers a DownloadFile call that returns without creating the file.
            If Module_Datei.FileAction(vDateiCheck, "exist") <> 1 Then
                Return "NOFILE"
            End If

            Dim wValue As String
            Try
                ' Any read, deserialize or decode failure in this block, including a null vupdate
                ' list, lands in the Catch and returns FAILSERIAL.
                Dim rootvalue = JsonConvert.DeserializeObject(Of vupdatebl)(File.ReadAllText(vDateiCheck))
                For i As Integer = 0 To (rootvalue.vupdate.Count - 1)
                    wValue = Module_Base64.FromBase64(rootvalue.vupdate(i))
                    If Serial = wValue Then
                        ' Persisting the flag first means later calls take the offline BLACK
                        ' branch at the top.
                        LizenzFileEdit()
                        If Module_Datei.FileAction(vDateiLokal, "exist") = 1 Then
                            Module_Datei.FileAction(vDateiLokal, "delete")
                        End If
                        Return "BLACK"
                    End If
                Next
                If Module_Datei.FileAction(vDateiLokal, "exist") = 1 Then
                    Module_Datei.FileAction(vDateiLokal, "delete")
                End If
                Return "OK"
            Catch ex As Exception
                If Module_Datei.FileAction(vDateiLokal, "exist") = 1 Then
                    Module_Datei.FileAction(vDateiLokal, "delete")
                End If
                Return "FAILSERIAL"
            End Try
        End If
    End Function

    Sub LizenzFileEdit()
        'Schreibe das auch weg um es so echt schwer zu machen
        Dim DateiIniPfad As String = GlobPfad & "\accmanager.ini"
        Dim wValueB As String
        wValueB = Module_Base64.ToBase64("BLACK")
        INI.INI_WriteValueToFile("Configuration", "Status5", wValueB, DateiIniPfad)
        Dim wSetting As KeyCrypt
        ' These reads sit outside the Try, so a missing or malformed accsmlib.json throws back
        ' into BlackLizenz, which returns FAILSERIAL after Status5 is already written.
        Dim jsonstring2 As String = File.ReadAllText(GlobAppPfad & "\accsmlib.json")
        Dim newsetting2 = JsonConvert.DeserializeObject(Of KeyCrypt)(jsonstring2)

        wSetting = newsetting2
        Dim keycrpt As String = wSetting.Set6
        Dim valuecrpt As String = "10.01.2020"
        Dim newcrpt As New Simple3Des(keycrpt)
        wSetting.Set4 = newcrpt.EncryptData(valuecrpt)

        Dim datei As String = GlobAppPfad & "\accsmlib.json"
        ' If serialization or writing then fails, the empty Catch hides it and no accsmlib.json
        ' remains.
        Module_Datei.FileAction(datei, "delete")
        Try
            Dim json As String = JsonConvert.SerializeObject(wSetting, Formatting.Indented)
            Dim objWriter As New System.IO.StreamWriter(datei, False)
            objWriter.Write(json)
            objWriter.Close()
            objWriter.Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Module
End Namespace
