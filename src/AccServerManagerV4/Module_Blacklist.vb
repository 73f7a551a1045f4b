Imports System.Net
' **************************************
' ******** Module für die Blacklist
' **************************************

Namespace AccServerManagerV4
Module Module_Blacklist
    ''' <summary>
    ''' Returns "BLACK" only when a row matches both the serial and the edition suffix, otherwise
    ''' "OK"; the array has eleven rows, but only rows 0 and 1 are filled and searched.
    ''' </summary>
    Function Blacklist(Serial As String, Version As String) As String
        Dim Versionblacklist(10, 1) As String
        Versionblacklist(0, 0) = ""
        Versionblacklist(0, 1) = " - Professional"
        Versionblacklist(1, 0) = "ACCSM-53U72-QHL3S-Y37AG-MAB1S"
        Versionblacklist(1, 1) = " - Professional"
        ' Serial and edition must match in the same row, so a listed serial paired with a
        ' different edition suffix still returns "OK".
        For i = 0 To 1
            If Versionblacklist(i, 0) = Serial AndAlso Versionblacklist(i, 1) = Version Then
                ' funden
                Return "BLACK"
            End If
        Next
        ' nicht funden
        Return "OK"
    End Function

    ''' <summary>
    ''' Checks a cached local flag first, then a downloaded list. Returns "BLACK", "OK", or the
    ''' failure codes "FAILDL", "NOFILE" or "FAILSERIAL", and deletes the downloaded vupdate.json
    ''' before returning once the download has been attempted.
    ''' </summary>
    Function BlackLizenz(Serial As String) As String

        Dim zfile = GlobalV.GlobPfad + "\accmanager.ini"
        ' Status5 holds a Base64 value, the same form LizenzFileEdit writes, so once it decodes to
        ' BLACK, later calls return at once without any download.
        Dim LocalStatus = FromBase64(InI.INI_ReadValueFromFile("Configuration", "Status5", "NO", zfile))

        ' gibt es einen lokaleintrag
        If LocalStatus = "BLACK" Then
            Return "BLACK"
        End If

        Dim webClient As New System.Net.WebClient
        Dim temp = GlobalV.GlobPfad + "\vupdate.json"
        Dim downurl = ""

        ' Datei löschen welche lokal vorhanden ist.
        If FileAction(temp, "exist") = 1 Then
            ' Removing an old copy first means the existence check after the download can only see
            ' a file from this download.
            FileAction(temp, "delete")
        End If

        ' Only these two edition suffixes assign a URL; for any other suffix, downurl stays empty.
        If GlobalV.GlobVersionbeta = " - Professional" Then
            downurl = "https://downloads.vendor.example/40_accservermanager_pro/vupdate.json"
        ElseIf GlobalV.GlobVersionbeta = " - Premium" Then
            downurl = "https://downloads.vendor.example/40_accservermanager_pro/vupdate.json"
        End If

        ' Datei kann von vornherein nicht online gefunden werden.
        Try
            webClient.DownloadFile(downurl, temp)
        Catch ex As Exception
            ' Datei Löschen wenn vorhanden
            If FileAction(temp, "exist") = 1 Then
                FileAction(temp, "delete")
            End If
            Return "FAILDL"
        End Try

        ' file aus dem Local PC Directory lesen und überprüfen, ob gedownloadet ist
        Dim zsFile As String = GlobalV.GlobPfad + "\vupdate.json"
        If FileAction(zsFile, "exist") <> 1 Then
            Return "NOFILE"
        End If

        Try
            ' The JSON must contain a vupdate list of Base64-encoded serials. A parse error, or a
            ' missing list, throws inside this Try and yields "FAILSERIAL".
            Dim blacklist = Newtonsoft.Json.JsonConvert.DeserializeObject(Of vupdatebl)(System.IO.File.ReadAllText(zsFile))
            Dim Anzahl As Integer
            Dim Wert As String

            For Anzahl = 0 To blacklist.vupdate.Count - 1 Step 1
                Wert = FromBase64(blacklist.vupdate(Anzahl))
                If Serial = Wert Then
                    ' gefunden
                    LizenzFileEdit()
                    ' Datei Löschen wenn vorhanden
                    If FileAction(temp, "exist") = 1 Then
                        FileAction(temp, "delete")
                    End If
                    Return "BLACK"
                End If
            Next

            ' Datei Löschen wenn vorhanden
            If FileAction(temp, "exist") = 1 Then
                FileAction(temp, "delete")
            End If

            Return "OK"

        Catch ex As Exception
            ' Datei Löschen wenn vorhanden
            If FileAction(temp, "exist") = 1 Then
                FileAction(temp, "delete")
            End If
            Return "FAILSERIAL"
        End Try

    End Function

    ''' <summary>
    ''' Records the block in two places: a Base64 BLACK value under Status5 in accmanager.ini, and a
    ''' replaced Set4 value in accsmlib.json.
    ''' </summary>
    Sub LizenzFileEdit()

        Dim zfile = GlobalV.GlobPfad + "\accmanager.ini"
        Dim content = ToBase64("BLACK")
        InI.INI_WriteValueToFile("Configuration", "Status5", content, zfile)

        ' Inhalt der Verschlüsseln Datei accsmlib.json
        Dim accsmlib = Newtonsoft.Json.JsonConvert.DeserializeObject(Of KeyCrypt)(System.IO.File.ReadAllText(GlobalV.GlobAppPfad + "\accsmlib.json"))

        'Entschlüsseln
        Dim Password = accsmlib.Set6
        Dim OriginalText = "10.01.2020"

        ' Daten verschlüsseln
        Dim coder As Simple3Des = New Simple3Des(Password)
        ' Set4 becomes the 3DES encryption of the fixed text, keyed by the password from Set6 of
        ' the same file, so the other settings are written back unchanged.
        accsmlib.Set4 = coder.EncryptData(OriginalText)

        ' Pfad accsmlib.json
        Dim FilePfadOut As String = GlobalV.GlobAppPfad + "\accsmlib.json"

        ' existierende Datei löschen
        FileAction(FilePfadOut, "delete")
        ' neu erstellen und öffnen
        Try
            ' write JSON directly to a file  
            Dim accsmlibJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(accsmlib, Newtonsoft.Json.Formatting.Indented)
            ' Append is False, so the file is rewritten with the indented JSON of the updated
            ' object; any error in this block is caught and ignored.
            Dim filevbCode1 As New System.IO.StreamWriter(FilePfadOut, False)
            filevbCode1.Write(accsmlibJson)
            filevbCode1.Close()
            filevbCode1.Dispose()
        Catch ex As Exception

        End Try

    End Sub

End Module
End Namespace
