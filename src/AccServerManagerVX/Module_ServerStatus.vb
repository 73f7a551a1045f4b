' Decides whether the ACC servers should be stopped on a schedule, and checks whether a given
' server process is still alive. Process_Aktiv and KonsoleRead both find a process by name and
' then match it by Id. AllServerStopps reloads the stop schedule into the Glob* globals on each
' call and compares the current time with a five-minute stop window. If the time is inside that
' window and the matching GlobAutoServerStartSuccess flag is False, it calls RunserverStopAll.
' Outside the window it sets that flag back to False, so each new window can trigger a stop again.
Imports System.Diagnostics

Namespace AccServerManagerVX
Module Module_ServerStatus
    ''' <summary>
    ''' Returns True only when a process with this name also has the given Id. ProcessAnzahl
    ''' receives the number of processes with that name, whether or not one matches. For example,
    ''' with three accServer processes of which one has Id 4711, the result is True and the count is
    ''' 3. An empty name or an Id of 0 gives False and a count of 0 without looking at any process.
    ''' </summary>
    Public Function Process_Aktiv(ProcessName As String, ProcessId As Integer, ByRef ProcessAnzahl As Integer) As Boolean
        Dim PName As String = ProcessName
        Dim PId As String = CStr(ProcessId)
        Dim PStatus As Boolean
        Dim PReturn As Boolean
        If PName = "" Or PId = 0 Then
            ProcessAnzahl = 0
            PReturn = False
        Else
            Dim AnzProcess() As Process = Process.GetProcessesByName(PName)
            Dim count As Integer = AnzProcess.Length
            ' Any nonzero count counts as True here. The loop stops at the first process whose Id
            ' matches, so PStatus stays True once it is set.
            If count Then
                For index As Integer = 0 To count - 1
                    If AnzProcess(index).Id = Integer.Parse(PId) Then
                        PStatus = True
                        Exit For
                    Else
                        PStatus = False
                    End If
                Next
            Else
                PStatus = False
            End If
            ProcessAnzahl = count
            PReturn = PStatus

        End If
        Return PReturn
    End Function

    ''' <summary>
    ''' Returns "error" for an empty name or an Id of 0. It returns an empty string when no process
    ''' with that name has the given Id. Otherwise it blocks until the matching process's standard
    ''' output stream ends.
    ''' </summary>
    Public Function KonsoleRead(ProcessName As String, ProcessId As Integer) As String
        Dim PName As String = ProcessName
        Dim PId As String = CStr(ProcessId)
        Dim Output As String = ""
        If PName = "" Or PId = 0 Then
            Dim PReturn As String = "error"
            Return PReturn
        Else
            Dim AnzProcess() As Process = Process.GetProcessesByName(PName)
            Dim count As Integer = AnzProcess.Length
            If count Then
                For index As Integer = 0 To count - 1
                    If AnzProcess(index).Id = Integer.Parse(PId) Then
                        Output = AnzProcess(index).StandardOutput.ReadToEnd()
                        Exit For

                    End If
                Next

            End If
            Dim PReturn As String = Output
            Return Output

        End If

    End Function

    Public Sub AllServerStopps()
        InI.IniReadServerAutoStopp()
        ' The same moment is used for every comparison below, so all checks in one call agree with
        ' each other.
        Dim dateTime_now As DateTime = DateTime.Now
        Dim iniDateTime_Jahr = GlobStopptimeJahr
        Dim iniDateTime_Monat = GlobStopptimeMonat
        Dim iniDateTime_Tag = GlobStopptimeTag
        Dim iniDateTime_Hour = GlobStopptimeHour
        Dim iniDateTime_Minute = GlobStopptimeMinute
        Dim iniDateTime_Status = GlobStopptimeStatus
        Dim iniDateTime_AktivArt = GlobStopptimeAktivArt
        Dim iniDateTime_WochenTag = GlobStopptimeWochentag
        ' DayOfWeek numbers Sunday as 0 through Saturday as 6, so GlobStopptimeWochentag must use
        ' the same numbering to match.
        Dim dateTime_dayofWeek As Integer = CInt(dateTime_now.DayOfWeek)

        ' Definieren Sie die DateTime-Objekte
        Dim dateTime1 As New DateTime(iniDateTime_Jahr, iniDateTime_Monat, iniDateTime_Tag, iniDateTime_Hour, iniDateTime_Minute, 0)
        Dim dateTime1Add5 As DateTime = New DateTime(iniDateTime_Jahr, iniDateTime_Monat, iniDateTime_Tag, iniDateTime_Hour, iniDateTime_Minute, 0).AddMinutes(5)

        ' Uses today's date with the configured hour and minute, for the weekly and daily modes.
        ' The stored year, month and day only matter for the one-off mode 1.
        Dim timespan_Houre As DateTime = New DateTime(dateTime_now.Year, dateTime_now.Month, dateTime_now.Day, iniDateTime_Hour, iniDateTime_Minute, 0)
        Dim timespan_Houre5 As DateTime = New DateTime(dateTime_now.Year, dateTime_now.Month, dateTime_now.Day, iniDateTime_Hour, iniDateTime_Minute, 0).AddMinutes(5)

        ' Überprüfen, ob das Ablaufdatum erreicht wurde
        Console.WriteLine($"ServerStoppDate  {dateTime1} < {dateTime_now} < {dateTime1Add5}")
        Console.WriteLine($"ServerStoppDate  {timespan_Houre} < {dateTime_now} < {timespan_Houre5}")

        ' This first pass only resets the run flags. When the time is outside the window, the flag
        ' goes back to False. Mode 2 resets it here without checking the weekday, and modes 2 and
        ' 3 share GlobAutoServerStartSuccess2.
        If iniDateTime_AktivArt = 1 Then
            If DateTime.Compare(dateTime_now, dateTime1) >= 0 And DateTime.Compare(dateTime_now, dateTime1Add5) < 0 Then
            Else
                GlobAutoServerStartSuccess1 = False
            End If
        Else If iniDateTime_AktivArt = 2 Or iniDateTime_AktivArt = 3 Then
            If DateTime.Compare(dateTime_now, timespan_Houre) >= 0 And DateTime.Compare(dateTime_now, timespan_Houre5) < 0 Then
            Else
                GlobAutoServerStartSuccess2 = False
            End If
        End If


        ' Modes: 1 is a single date and time, 2 is a weekday plus a time, 3 is a time every day.
        ' For example, with a stop at 03:00, a time of 03:02 is inside the window [03:00, 03:05)
        ' and 03:05 is not.
        If iniDateTime_AktivArt = 1 Then
            If DateTime.Compare(dateTime_now, dateTime1) >= 0 And DateTime.Compare(dateTime_now, dateTime1Add5) < 0 Then
                Console.WriteLine("Die Zeiten stimmen überein!")
                If GlobAutoServerStartSuccess1 = False Then
                    RunserverStopAll()
                End If
            Else
                Console.WriteLine($"Die Zeit {dateTime1} stimmt nicht mit der aktuellen Zeit {dateTime_now} überein.")
            End If
        Else If iniDateTime_AktivArt = 2 Then
            ' On any other weekday, mode 2 does nothing and logs nothing.
            If iniDateTime_WochenTag = dateTime_dayofWeek Then
                If DateTime.Compare(dateTime_now, timespan_Houre) >= 0 And DateTime.Compare(dateTime_now, timespan_Houre5) < 0 Then
                    Console.WriteLine("Die Zeiten stimmen überein!")
                    If GlobAutoServerStartSuccess2 = False Then
                        RunserverStopAll()
                    End If
                Else
                    Console.WriteLine($"Die Zeit {dateTime1} stimmt nicht mit der aktuellen Zeit {dateTime_now} überein.")
                End If
            End If
        Else If iniDateTime_AktivArt = 3 Then
            If DateTime.Compare(dateTime_now, timespan_Houre) >= 0 And DateTime.Compare(dateTime_now, timespan_Houre5) < 0 Then
                Console.WriteLine("Die Zeiten stimmen überein!")
                If GlobAutoServerStartSuccess2 = False Then
                    RunserverStopAll()
                End If
            Else
                Console.WriteLine($"Die Zeit {dateTime1} stimmt nicht mit der aktuellen Zeit {dateTime_now} überein.")
            End If

        End If

    End Sub

End Module
End Namespace
