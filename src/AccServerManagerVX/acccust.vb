' Moves event settings between a server profile's cfg\event.json and the controls on Form_Server.
' JsonEventload reads the file, clears the event binding source and deserializes the text into
' accEvents. It then fills the track, timing, weather and flag controls and appends one DataEvent
' row per session. If that deserialization throws, it hands the whole load to JsonEventloadDouble,
' which repeats the same steps with accEventsdouble. JsonEventSave runs the reverse path: it
' builds an accEvents from the controls and the DataEvent rows and writes it indented into the
' given cfg directory. Weather fractions are scaled by 1000 for the track bars and back again, and
' session codes and weekdays are translated to and from localized resource strings, so a load and
' a later save depend on the same mappings.
Imports Newtonsoft.Json
Imports System.Threading

Namespace AccServerManagerVX
Module acccust
    ' Prozedur um die Session zu laden
    Public Sub JsonEventload(ByVal settingName As String)
        Dim myaccevent As New Module_JSONKlassen.accEvents
        Dim SessionPfad As String = GlobSettingPfad & "\" & settingName & "\" & "Session.ini"
        ' The event file sits in the profile's cfg subfolder; for example, settingName "A" gives
        ' GlobSettingPfad\A\cfg\event.json.
        Dim Json_Event_Pfad As String = GlobSettingPfad & "\" & settingName & "\cfg\event.json"
        Dim readstring As String
        Dim meldung As String

        ' Einlesen der Einstellungen
        readstring = ReadJson(Json_Event_Pfad)
        ' ReadJson reports an unreadable file by returning the literal "Fail" rather than by
        ' throwing, so the procedure stops here before any form state is changed.
        If readstring = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: " & "event.json", "Prozedur Jsoncustomload()")
            Exit Sub
        End If

        ' Formular deklarieren
        Dim FormServer As Form_Server

        'Bindsource löschen wegen doppelt Eintrag bei mehrmaligen Laden
        Dim count As Integer = Form_Server.BindEvent.Count

        ' Jetzt alle Items entfernen
        For zähla As Integer = 1 To count
            ' RemoveCurrent removes the item at the binding source's current position, and it is
            ' repeated once for each item counted beforehand, so a repeated load starts from an
            ' empty list instead of appending duplicate session rows.
            Form_Server.BindEvent.RemoveCurrent()
        Next
        Form_Server.BindEvent.EndEdit()

        ' kompletten String umwandeln
        Try

            ' If the text does not fit accEvents, the catch passes the whole job to the
            ' accEventsdouble variant, which reads the file again and clears the binding source
            ' again; the Exit Sub that follows keeps this procedure from touching the form
            ' afterwards.
            myaccevent = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Module_JSONKlassen.accEvents)(readstring)

        Catch ex As Exception
            JsonEventloadDouble(settingName)

            Exit Sub
        End Try

        Dim trackcode As String = myaccevent.track.ToString
        ' The selection is made by value, so the track string from the file is matched against the
        ' combo box's value member, not against the displayed text.
        Form_Server.comb_track.SelectedValue = trackcode

        ' Jetzt die Einstellungen im Formmodul eintragen
        Try
            Form_Server.Num_sstartuiz.Value = myaccevent.preRaceWaitingTimeSeconds.ToString
            Form_Server.Num_raceoverz.Value = myaccevent.sessionOverTimeSeconds.ToString

            Dim temp As Integer = myaccevent.ambientTemp
            ' Fractions are scaled up for the integer track bars; for example, cloudLevel 0.3
            ' becomes 300 on the bar, and the label shows 300 / 10 = 30.
            Dim clouds As Double = myaccevent.cloudLevel * 1000
            Dim rain As Double = myaccevent.rain * 1000
            Dim zufall As Integer = myaccevent.weatherRandomness
            ' Jetzt die Einstellungen im Formular eintragen

            Form_Server.TrackBar_ATemp.Value = temp
            ' Setting TrackBar.Value outside Minimum..Maximum throws ArgumentOutOfRangeException,
            ' which lands in the catch below.
            Form_Server.TrackBar_Clouds.Value = clouds
            Form_Server.TrackBar_Rain.Value = rain
            Form_Server.TrackBar_Zufall.Value = zufall

            Form_Server.Label_Temp.Text = temp
            Form_Server.Label_Wolken.Text = clouds / 10
            Form_Server.Label_Rain.Text = rain / 10
            Form_Server.Label_Zufall.Text = zufall

            Form_Server.Num_QualifyTime.Value = myaccevent.postQualySeconds
            Form_Server.Num_WaitRennWE.Value = myaccevent.postRaceSeconds
            Form_Server.Txt_Meta.Text = myaccevent.metaData

            ' Only the value 1 checks the box; any other value, including 0 or -1, leaves it
            ' unchecked, and JsonEventSave writes back 1 or -1.
            If myaccevent.simracerWeatherConditions = 1 Then
                Form_Server.Chb_RainStop.Checked = True
            Else
                Form_Server.Chb_RainStop.Checked = False
            End If

            If myaccevent.isFixedConditionQualification = 1 Then
                Form_Server.Chb_GripStop.Checked = True
            Else
                Form_Server.Chb_GripStop.Checked = False
            End If

        Catch ex As Exception
            ' This catch shows a message but does not exit, so the session rows below are still
            ' added after a failed control assignment.
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur JsonEventload() ")
        End Try

        ' Anzahl Sessions
        Dim AnzEvent As Integer = myaccevent.sessions.Count

        ' Jetzt noch die Sessions abändern

        Dim i As Integer
        'Loop verwenden
        For i = 0 To AnzEvent - 1
            ' Typ Umwandeln in Akk2
            Dim sessiontyp As String
            Dim typ As String = myaccevent.sessions(i).sessionType

            ' The grid holds the localized name of the session type rather than the file's P/Q/R
            ' code; JsonEventSave maps the text back by comparing it with the same resource
            ' strings.
            Select Case typ
                Case "P"
                    sessiontyp = My.Resources.Resources_Lang.practice
                Case "Q"
                    sessiontyp = My.Resources.Resources_Lang.qualifying
                Case "R"
                    sessiontyp = My.Resources.Resources_Lang.race
            End Select

            ' Day im Fallabfrage
            Dim tagwe As Integer = myaccevent.sessions(i).dayOfWeekend
            Dim wochentag As String
            ' dayOfWeekend 1, 2 and 3 become Friday, Saturday and Sunday; the string cases are
            ' converted for comparison with the Integer tagwe.
            Select Case tagwe
                Case "1"
                    wochentag = My.Resources.Resources_Lang.friday
                Case "2"
                    wochentag = My.Resources.Resources_Lang.saturday
                Case "3"
                    wochentag = My.Resources.Resources_Lang.sunday
            End Select


            ' Each session becomes one new DataEvent row, and rows are added in the same order as
            ' the sessions in the file, which JsonEventSave later walks again.
            Dim newRow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            newRow.Item("EventTyp") = sessiontyp
            newRow.Item("EventTag") = wochentag
            newRow.Item("EventStunde") = myaccevent.sessions(i).hourOfDay
            newRow.Item("EventLaenge") = myaccevent.sessions(i).sessionDurationMinutes
            ' timeMultiplier is stored exactly as deserialized here; the double variant rounds it
            ' first.
            newRow.Item("EventMulti") = myaccevent.sessions(i).timeMultiplier

            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(newRow)

        Next

    End Sub

    ' Prozedur um die Session zu laden
    Public Sub JsonEventloadDouble(ByVal settingName As String)
        ' Follows the same steps as JsonEventload, but reading, clearing, deserializing and
        ' filling the controls all sit inside one Try, so any failure shows a single message and
        ' exits before session rows are added; no further fallback is attempted.
        Dim myaccevent As New Module_JSONKlassen.accEventsdouble
        Dim SessionPfad As String = GlobSettingPfad & "\" & settingName & "\" & "Session.ini"
        Dim Json_Event_Pfad As String = GlobSettingPfad & "\" & settingName & "\cfg\event.json"
        Dim readstring As String
        Dim meldung As String

        ' Einlesen der Einstellungen
        Try
            readstring = ReadJson(Json_Event_Pfad)
            If readstring = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: " & "event.json", "Prozedur JsoncustomloadDouble()")
                Exit Sub
            End If

            ' Formular deklarieren
            Dim FormServer As Form_Server

            ' kompletten String umwandeln
            myaccevent = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Module_JSONKlassen.accEventsdouble)(readstring)

            'Bindsource löschen wegen doppelt Eintrag bei mehrmaligen Laden
            Dim count As Integer = Form_Server.BindEvent.Count

            ' Jetzt alle Items entfernen
            For zähla As Integer = 1 To count
                ' Here the binding source is cleared only after deserialization has succeeded, so
                ' a failed parse leaves the existing rows in place.
                Form_Server.BindEvent.RemoveCurrent()
            Next
            Form_Server.BindEvent.EndEdit()

            Dim trackcode As String = myaccevent.track.ToString
            Form_Server.comb_track.SelectedValue = trackcode

            Form_Server.Num_sstartuiz.Value = myaccevent.preRaceWaitingTimeSeconds.ToString
            Form_Server.Num_raceoverz.Value = myaccevent.sessionOverTimeSeconds.ToString

            Dim temp As Integer = myaccevent.ambientTemp
            Dim clouds As Double = myaccevent.cloudLevel * 1000
            Dim rain As Double = myaccevent.rain * 1000
            Dim zufall As Integer = myaccevent.weatherRandomness
            ' Jetzt die Einstellungen im Formular eintragen

            Form_Server.TrackBar_ATemp.Value = temp
            ' As in JsonEventload, a value outside the track bar's range throws, and the catch
            ' below then ends the procedure.
            Form_Server.TrackBar_Clouds.Value = clouds
            Form_Server.TrackBar_Rain.Value = rain
            Form_Server.TrackBar_Zufall.Value = zufall

            Form_Server.Label_Temp.Text = temp
            Form_Server.Label_Wolken.Text = clouds / 10
            Form_Server.Label_Rain.Text = rain / 10
            Form_Server.Label_Zufall.Text = zufall

            Form_Server.Num_QualifyTime.Value = myaccevent.postQualySeconds
            Form_Server.Num_WaitRennWE.Value = myaccevent.postRaceSeconds
            Form_Server.Txt_Meta.Text = myaccevent.metaData

            If myaccevent.simracerWeatherConditions = 1 Then
                Form_Server.Chb_RainStop.Checked = True
            Else
                Form_Server.Chb_RainStop.Checked = False
            End If

            If myaccevent.isFixedConditionQualification = 1 Then
                Form_Server.Chb_GripStop.Checked = True
            Else
                Form_Server.Chb_GripStop.Checked = False
            End If

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur JsonEventLoad() ")
            Exit Sub
        End Try


        ' Anzahl Sessions
        Dim AnzEvent As Integer = myaccevent.sessions.Count


        ' Jetzt noch die Sessions abändern

        Dim i As Integer
        'Loop verwenden
        For i = 0 To AnzEvent - 1
            ' Typ Umwandeln in Akk2
            Dim sessiontyp As String
            Dim typ As String = myaccevent.sessions(i).sessionType

            Select Case typ
                Case "P"
                    sessiontyp = My.Resources.Resources_Lang.practice
                Case "Q"
                    sessiontyp = My.Resources.Resources_Lang.qualifying
                Case "R"
                    sessiontyp = My.Resources.Resources_Lang.race
            End Select

            ' Day im Fallabfrage
            Dim tagwe As Integer = myaccevent.sessions(i).dayOfWeekend
            Dim wochentag As String
            Select Case tagwe
                Case "1"
                    wochentag = My.Resources.Resources_Lang.friday
                Case "2"
                    wochentag = My.Resources.Resources_Lang.saturday
                Case "3"
                    wochentag = My.Resources.Resources_Lang.sunday
            End Select


            Dim newRow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            newRow.Item("EventTyp") = sessiontyp
            newRow.Item("EventTag") = wochentag
            newRow.Item("EventStunde") = myaccevent.sessions(i).hourOfDay
            newRow.Item("EventLaenge") = myaccevent.sessions(i).sessionDurationMinutes
            ' CInt rounds to the nearest integer and takes the even neighbour on halves, so 1.5
            ' becomes 2 and 2.5 also becomes 2 before the value enters EventMulti.
            newRow.Item("EventMulti") = CInt(myaccevent.sessions(i).timeMultiplier)

            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(newRow)

        Next

    End Sub

    'Proceduer um den Event die Einstellungen zu holen
    Public Sub JsonEventSave(ByVal jsonSettingDirCfg As String, ByVal SettingNameSave As String)
        ' Starts from a fresh accEvents object, so every value written comes from the form or from
        ' the constants set below.
        Dim myaccevent As New Module_JSONKlassen.accEvents

        'Tracknummer festlegen
        Dim track As String

        Try
            ' With no track selected, SelectedValue is Nothing and ToString throws; the catch at
            ' the end then reports the error and no file is written.
            track = Form_Server.comb_track.SelectedValue.ToString
            myaccevent.track = track

            ' Wetter Formularwerte lesen
            Dim temper As Integer = Form_Server.TrackBar_ATemp.Value
            ' This is the inverse of the load scaling; for example, a bar value of 300 gives 300 /
            ' 1000 = 0.3.
            Dim cloud As Double = Form_Server.TrackBar_Clouds.Value / 1000
            Dim rain As Double = Form_Server.TrackBar_Rain.Value / 1000
            Dim zufall As Integer = Form_Server.TrackBar_Zufall.Value

            ' Convert.ToInt32 on the Decimal value of a NumericUpDown rounds to the nearest
            ' integer and takes the even neighbour on halves.
            myaccevent.preRaceWaitingTimeSeconds = Convert.ToInt32(Form_Server.Num_sstartuiz.Value)

            ' Timeout Abfrage
            myaccevent.sessionOverTimeSeconds = Convert.ToInt32(Form_Server.Num_raceoverz.Value)

            ' Wetter festhalten
            myaccevent.ambientTemp = temper
            myaccevent.cloudLevel = cloud
            myaccevent.rain = rain
            myaccevent.weatherRandomness = zufall

            myaccevent.postQualySeconds = Convert.ToInt32(Form_Server.Num_QualifyTime.Value)

            myaccevent.postRaceSeconds = Convert.ToInt32(Form_Server.Num_WaitRennWE.Value)

            myaccevent.metaData = Form_Server.Txt_Meta.Text


            Dim weathsimra As Integer
            ' A checked box writes 1 and an unchecked box writes -1, never 0.
            If Form_Server.Chb_RainStop.Checked = True Then
                weathsimra = 1
            Else
                weathsimra = -1
            End If
            myaccevent.simracerWeatherConditions = weathsimra

            Dim fixrenn As Integer
            If Form_Server.Chb_GripStop.Checked = True Then
                fixrenn = 1
            Else
                fixrenn = -1
            End If
            myaccevent.isFixedConditionQualification = fixrenn

            ' configVersion is written as 1 on every save, whatever the loaded file contained.
            myaccevent.configVersion = 1


            ' Daten in Variablen eintragen

            ' Alle EventsinGrid zählen
            Dim count As DataSet = Form_Server.DSet_Event
            ' The DataEvent row count sets the size of the sessions array, one element per grid
            ' row.
            Dim aaa As Integer = count.Tables("DataEvent").Rows.Count
            Console.WriteLine("RowCount:" & aaa)

            'Leermachen
            myaccevent.sessions = Nothing
            'Array mit benötigter Anzahl erstellen
            ReDim Preserve myaccevent.sessions(aaa - 1)

            ' Eventeinstellungen eintragen
            Dim sessionart As String
            Dim sessiontag As Integer
            Dim einsession As Module_JSONKlassen.Session
            Dim item As Integer = 0

            For Each row As DataRow In count.Tables("DataEvent").Rows
                ' Umwandlung von sessionart in sessiondata
                Dim session As Object = row.Item("EventTyp")
                ' Row text is compared with the resource strings of the current UI language, so it
                ' must equal the text JsonEventload wrote into the grid.
                Select Case session
                    Case My.Resources.Resources_Lang.practice
                        sessionart = "P"
                    Case My.Resources.Resources_Lang.qualifying
                        sessionart = "Q"
                    Case My.Resources.Resources_Lang.race
                        sessionart = "R"
                End Select

                ' Umandlung von sessionTag in sessioData
                Dim sesstag As Object = row.Item("EventTag")
                ' This is the reverse of the weekday mapping in the load procedures: Friday,
                ' Saturday and Sunday become 1, 2 and 3.
                Select Case sesstag
                    Case My.Resources.Resources_Lang.friday
                        sessiontag = 1
                    Case My.Resources.Resources_Lang.saturday
                        sessiontag = 2
                    Case My.Resources.Resources_Lang.sunday
                        sessiontag = 3
                End Select


                ' Eintrag erstellen
                einsession = New Module_JSONKlassen.Session
                einsession.sessionType = sessionart
                einsession.dayOfWeekend = sessiontag
                ' The cell values are converted to the Session field types on assignment; a cell
                ' that cannot be converted throws, and the error is caught below.
                einsession.hourOfDay = row.Item("EventStunde")
                einsession.sessionDurationMinutes = row.Item("EventLaenge")
                einsession.timeMultiplier = row.Item("EventMulti")

                ' Event eintragen
                myaccevent.sessions(item) = einsession


                ' item follows the row order, so the sessions are written in the order they appear
                ' in the grid.
                item = item + 1
            Next

            'Umwandeln in String    'Umwandeln in Akk2

            Dim Datei_Server_json As String = (jsonSettingDirCfg & "\" & "event.json")
            ' The object is serialized with indentation and handed to WriteJsonUTF16 for the
            ' target path in the given cfg directory.
            Dim Json_String As String = JsonConvert.SerializeObject(myaccevent, Formatting.Indented)
            WriteJsonUTF16(Datei_Server_json, Json_String)

        Catch ex As Exception
            ' Any exception raised before the write step leaves the existing event.json untouched,
            ' because the file is written only as the last step inside the Try.
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur JsonEventsave() ")
        End Try


    End Sub

End Module
End Namespace
