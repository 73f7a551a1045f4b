' Stand-in for the Windows INI API of kernel32.dll (GetPrivateProfileStringA / WritePrivateProfileStringA),
' which InI.vb declared and which Linux lacks. Managed, with the Win32 behaviour the callers rely on:
' section and key names are case-insensitive, a missing file/section/key gives the default, writing
' creates the file, the section and the key; Nothing as key deletes the section, Nothing as value the key.
' Files are read and written in the system's ANSI encoding, as the "A" functions do.
Imports System.IO
Imports System.Text

Friend Module Kernel32Ini
    Private ReadOnly Sperre As New Object
    ' The ANSI code page; where the system's encoding is UTF-8 (Mono on Linux) without a byte order mark, as Windows writes.
    Private ReadOnly Ansi As Encoding = If(TypeOf Encoding.Default Is UTF8Encoding, New UTF8Encoding(False), Encoding.Default)

    Friend Function GetPrivateProfileString(lpApplicationName As String, lpKeyName As String, lpDefault As String,
                                            ByRef lpReturnedString As String, nSize As Integer, lpFileName As String) As Integer
        Dim wert As String = If(lpDefault, "").TrimEnd(" "c)
        SyncLock Sperre
            If File.Exists(lpFileName) Then
                Dim zeilen = File.ReadAllLines(lpFileName, Ansi)
                Dim abschnitt = AbschnittSuchen(zeilen, lpApplicationName)
                If abschnitt >= 0 Then
                    Dim z = SchluesselSuchen(zeilen, abschnitt, lpKeyName)
                    If z >= 0 Then
                        Dim w = zeilen(z).Substring(zeilen(z).IndexOf("="c) + 1).Trim()
                        If w.Length >= 2 AndAlso (w(0) = """"c OrElse w(0) = "'"c) AndAlso w(w.Length - 1) = w(0) Then w = w.Substring(1, w.Length - 2)
                        wert = w
                    End If
                End If
            End If
        End SyncLock
        If wert.Length > nSize - 1 Then wert = wert.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString = wert
        Return wert.Length
    End Function

    Friend Function WritePrivateProfileString(lpApplicationName As String, lpKeyName As String, lpString As String,
                                              lpFileName As String) As Integer
        Try
            SyncLock Sperre
                Dim zeilen As New List(Of String)
                If File.Exists(lpFileName) Then zeilen.AddRange(File.ReadAllLines(lpFileName, Ansi))
                Dim abschnitt = AbschnittSuchen(zeilen.ToArray(), lpApplicationName)
                If lpKeyName Is Nothing Then
                    If abschnitt >= 0 Then zeilen.RemoveRange(abschnitt, AbschnittEnde(zeilen.ToArray(), abschnitt) - abschnitt)
                ElseIf abschnitt < 0 Then
                    If lpString Is Nothing Then Return 1
                    zeilen.Add("[" & lpApplicationName & "]")
                    zeilen.Add(lpKeyName & "=" & lpString)
                Else
                    Dim z = SchluesselSuchen(zeilen.ToArray(), abschnitt, lpKeyName)
                    If lpString Is Nothing Then
                        If z >= 0 Then zeilen.RemoveAt(z)
                    ElseIf z >= 0 Then
                        zeilen(z) = lpKeyName & "=" & lpString
                    Else
                        ' A new key goes after the last non-empty line of its section.
                        Dim ende = AbschnittEnde(zeilen.ToArray(), abschnitt)
                        While ende > abschnitt + 1 AndAlso zeilen(ende - 1).Trim() = ""
                            ende -= 1
                        End While
                        zeilen.Insert(ende, lpKeyName & "=" & lpString)
                    End If
                End If
                File.WriteAllLines(lpFileName, zeilen, Ansi)
            End SyncLock
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ' Index of the line "[name]", or -1.
    Private Function AbschnittSuchen(zeilen As String(), name As String) As Integer
        For i = 0 To zeilen.Length - 1
            Dim t = zeilen(i).Trim()
            If t.StartsWith("[") AndAlso t.IndexOf("]"c) > 0 AndAlso
               String.Equals(t.Substring(1, t.IndexOf("]"c) - 1).Trim(), name, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ' Index of the next section header after the given one, or the line count.
    Private Function AbschnittEnde(zeilen As String(), abschnitt As Integer) As Integer
        For i = abschnitt + 1 To zeilen.Length - 1
            If zeilen(i).Trim().StartsWith("[") Then Return i
        Next
        Return zeilen.Length
    End Function

    ' Index of the line "key=..." inside the section, or -1.
    Private Function SchluesselSuchen(zeilen As String(), abschnitt As Integer, key As String) As Integer
        For i = abschnitt + 1 To AbschnittEnde(zeilen, abschnitt) - 1
            Dim p = zeilen(i).IndexOf("="c)
            If p > 0 AndAlso String.Equals(zeilen(i).Substring(0, p).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Module
