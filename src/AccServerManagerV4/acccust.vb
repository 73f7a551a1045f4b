' Loads the event settings from cfg\event.json under a settings folder into the Form_Server
' controls and its DataEvent table, and writes those controls back to JSON. Jsoncustomload
' deserializes into accEvents and keeps the result in the module-level objcustom. If that
' deserialization throws, it hands off to JsoncustomloadDouble, which parses into accEventsdouble
' and fills the same controls. Jsoncustomsave only assigns fields on the existing objcustom, so it
' needs an earlier Jsoncustomload whose deserialization succeeded. Sessions are mapped both ways
' between localized resource texts and the codes P/Q/R and day numbers 1 to 3.
Imports System.Data.OleDb
Imports Newtonsoft.Json


Namespace AccServerManagerV4
Module acccust

    ''' <summary>
    ''' Shared state between load and save: Jsoncustomload assigns it, and Jsoncustomsave overwrites
    ''' its fields and serializes it. The fallback loader never assigns it.
    ''' </summary>
    Public objcustom As accEvents
    Public Sub Jsoncustomload(ByVal settingName As String)

        Dim configFilecustom = GlobSettingPfad & "\" & settingName & "\Session.ini"

        ''Json Datei laden
        Dim jsonStringInEvent As String = ReadJson(GlobSettingPfad & "\" & settingName & "\cfg\event.json")

        ' ReadJson's result is compared with the literal "Fail", which is treated as a read
        ' failure; the form is left untouched in that case.
        If jsonStringInEvent = "Fail" Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: event.json", "Prozedur Jsoncustomload()")
            Exit Sub
        End If


        ''Delete DatenGridView zum neu aufbauen
        Dim count As Integer
        ' The upper bound is evaluated once, so with 3 bound rows RemoveCurrent runs exactly 3
        ' times and empties the binding source before the rows are rebuilt.
        For count = 1 To Form_Server.BindEvent.Count
            Form_Server.BindEvent.RemoveCurrent()
        Next
        Form_Server.BindEvent.EndEdit()
        Dim j As Integer, session As String
        Try
            ' If the JSON does not fit accEvents, the exception routes to JsoncustomloadDouble,
            ' which rereads the file and clears the grid again. In that case objcustom keeps its
            ' previous value.
            objcustom = JsonConvert.DeserializeObject(Of accEvents)(jsonStringInEvent)

        Catch ex As Exception
            ' Fehlerbehandlung
            JsoncustomloadDouble(settingName)
            Exit Sub
        End Try


        '' Track
        Dim iTracc As String = objcustom.track.ToString()
        ' The track is selected by value, so the string must match a value in the combo's list.
        Form_Server.comb_track.SelectedValue = iTracc


        Try

            Dim iSpinStart As Integer = objcustom.preRaceWaitingTimeSeconds
            ' The string is converted implicitly back to the control's numeric Value.
            Form_Server.Num_sstartuiz.Value = iSpinStart.ToString
            Dim iSpinRace As Integer = objcustom.sessionOverTimeSeconds
            Form_Server.Num_raceoverz.Value = iSpinRace.ToString

            Dim iAtemp As Integer = objcustom.ambientTemp
            ' Fractions are scaled to integer trackbar steps. For example, cloudLevel 0.3 gives
            ' trackbar 300 and a label of 30. A value outside a trackbar's range throws, and the
            ' Catch below then leaves the later controls unchanged.
            Dim iWolke As Double = objcustom.cloudLevel * 1000
            Dim iRain As Double = objcustom.rain * 1000
            Dim iZufall As Integer = objcustom.weatherRandomness
            Form_Server.TrackBar_ATemp.Value = iAtemp
            Form_Server.TrackBar_Clouds.Value = iWolke
            Form_Server.TrackBar_Rain.Value = iRain
            Form_Server.TrackBar_Zufall.Value = iZufall
            Form_Server.Label_Temp.Text = iAtemp
            Form_Server.Label_Wolken.Text = iWolke / 10
            Form_Server.Label_Rain.Text = iRain / 10
            Form_Server.Label_Zufall.Text = iZufall

            Form_Server.Num_QualifyTime.Value = objcustom.postQualySeconds
            Form_Server.Num_WaitRennWE.Value = objcustom.postRaceSeconds

            Form_Server.Txt_Meta.Text = objcustom.metaData

            ' Only an exact 1 checks the box; any other value, including the -1 that
            ' Jsoncustomsave writes, unchecks it.
            If objcustom.simracerWeatherConditions = 1 Then
                Form_Server.Chb_RainStop.Checked = True
            Else : Form_Server.Chb_RainStop.Checked = False
            End If

            If objcustom.isFixedConditionQualification = 1 Then
                Form_Server.Chb_GripStop.Checked = True
            Else : Form_Server.Chb_GripStop.Checked = False
            End If

        Catch ex As Exception
            ' The Catch does not exit, so the session rows below are still built after a control
            ' error.
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur jsoncustomload() ")
        End Try


        Dim EventTyptext As String, EventTagtext As String

        ' The upper bound is the session count minus 1. An empty sessions array gives 0 To -1, so
        ' no rows are added.
        For j = 0 To Aggregate _
        Wert In objcustom.sessions _
        Into Anzahl = Count() _
        - 1
            session = objcustom.sessions(j).sessionType
            Dim DayWeek = objcustom.sessions(j).dayOfWeekend
            ' The text variables are declared outside the loop. An unrecognized code therefore
            ' reuses the previous session's text, or Nothing on the first pass.
            Select Case session
                Case "P"
                    EventTyptext = My.Resources.Resources_Lang.practice
                Case "Q"
                    EventTyptext = My.Resources.Resources_Lang.qualifying
                Case "R"
                    EventTyptext = My.Resources.Resources_Lang.race
            End Select

            ' Day 1, 2 and 3 map to the Friday, Saturday and Sunday texts, with the same
            ' carry-over for unknown values.
            Select Case DayWeek
                Case "1"
                    EventTagtext = My.Resources.Resources_Lang.friday
                Case "2"
                    EventTagtext = My.Resources.Resources_Lang.saturday
                Case "3"
                    EventTagtext = My.Resources.Resources_Lang.sunday
            End Select

            ' Each session adds one DataEvent row. The grid shows this table through BindEvent.
            Dim sendrow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            sendrow.Item("EventTyp") = EventTyptext
            sendrow.Item("EventTag") = EventTagtext
            sendrow.Item("EventStunde") = objcustom.sessions(j).hourOfDay
            sendrow.Item("EventLaenge") = objcustom.sessions(j).sessionDurationMinutes
            sendrow.Item("EventMulti") = objcustom.sessions(j).timeMultiplier
            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(sendrow)

        Next j


    End Sub


    ''' <summary>
    ''' Fallback loader for JSON that accEvents cannot take. It fills the same controls, but its
    ''' parsed object stays local, so nothing from this path is kept in objcustom.
    ''' </summary>
    Public Sub JsoncustomloadDouble(ByVal settingName As String)
        Dim ReadBackobs As accEventsdouble
        Try
            Dim configFilecustom = GlobSettingPfad & "\" & settingName & "\Session.ini"

            ''Json Datei laden
            Dim jsonStringInEvent As String = ReadJson(GlobSettingPfad & "\" & settingName & "\cfg\event.json")

            If jsonStringInEvent = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: event.json", "Prozedur JsoncustomloadDouble()")
                Exit Sub
            End If


            ' Deserialization happens before the grid is cleared, so a parse failure here jumps to
            ' the Catch with the grid untouched by this method.
            ReadBackobs = JsonConvert.DeserializeObject(Of accEventsdouble)(jsonStringInEvent)

            ''Delete DatenGridView zum neu aufbauen
            Dim count As Integer
            For count = 1 To Form_Server.BindEvent.Count
                Form_Server.BindEvent.RemoveCurrent()
            Next
            Form_Server.BindEvent.EndEdit()

            '' Track
            Dim iTracc As String = ReadBackobs.track.ToString()
            Form_Server.comb_track.SelectedValue = iTracc

            Dim iSpinStart As Integer = ReadBackobs.preRaceWaitingTimeSeconds
            Form_Server.Num_sstartuiz.Value = iSpinStart.ToString
            Dim iSpinRace As Integer = ReadBackobs.sessionOverTimeSeconds
            Form_Server.Num_raceoverz.Value = iSpinRace.ToString

            Dim iAtemp As Integer = ReadBackobs.ambientTemp
            ' Uses the same ×1000 trackbar scaling as Jsoncustomload, with the label showing the
            ' value divided by 10.
            Dim iWolke As Double = ReadBackobs.cloudLevel * 1000
            Dim iRain As Double = ReadBackobs.rain * 1000
            Dim iZufall As Integer = ReadBackobs.weatherRandomness
            Form_Server.TrackBar_ATemp.Value = iAtemp
            Form_Server.TrackBar_Clouds.Value = iWolke
            Form_Server.TrackBar_Rain.Value = iRain
            Form_Server.TrackBar_Zufall.Value = iZufall
            Form_Server.Label_Temp.Text = iAtemp
            Form_Server.Label_Wolken.Text = iWolke / 10
            Form_Server.Label_Rain.Text = iRain / 10
            Form_Server.Label_Zufall.Text = iZufall

            Form_Server.Num_QualifyTime.Value = ReadBackobs.postQualySeconds
            Form_Server.Num_WaitRennWE.Value = ReadBackobs.postRaceSeconds

            Form_Server.Txt_Meta.Text = ReadBackobs.metaData

            If ReadBackobs.simracerWeatherConditions = 1 Then
                Form_Server.Chb_RainStop.Checked = True
            Else : Form_Server.Chb_RainStop.Checked = False
            End If

            If ReadBackobs.isFixedConditionQualification = 1 Then
                Form_Server.Chb_GripStop.Checked = True
            Else : Form_Server.Chb_GripStop.Checked = False
            End If

        Catch ex As Exception
            ' Unlike Jsoncustomload, this Catch exits, so no session rows are built after a
            ' control error.
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur jsoncustomload() ")
            Exit Sub
        End Try


        Dim EventTyptext As String, EventTagtext As String, sessdouble As String, j As Integer

        ' Same count-minus-1 loop; an empty sessions array adds no rows.
        For j = 0 To Aggregate _
        Wert In ReadBackobs.sessions _
        Into Count() _
        - 1
            sessdouble = ReadBackobs.sessions(j).sessionType
            Dim DayWeek = ReadBackobs.sessions(j).dayOfWeekend
            ' Same P/Q/R mapping as Jsoncustomload, including carry-over of the previous text for
            ' unknown codes.
            Select Case sessdouble
                Case "P"
                    EventTyptext = My.Resources.Resources_Lang.practice
                Case "Q"
                    EventTyptext = My.Resources.Resources_Lang.qualifying
                Case "R"
                    EventTyptext = My.Resources.Resources_Lang.race
            End Select

            Select Case DayWeek
                Case "1"
                    EventTagtext = My.Resources.Resources_Lang.friday
                Case "2"
                    EventTagtext = My.Resources.Resources_Lang.saturday
                Case "3"
                    EventTagtext = My.Resources.Resources_Lang.sunday
            End Select

            Dim sendrow As DataRow = Form_Server.DSet_Event.Tables("DataEvent").NewRow
            sendrow.Item("EventTyp") = EventTyptext
            sendrow.Item("EventTag") = EventTagtext
            sendrow.Item("EventStunde") = ReadBackobs.sessions(j).hourOfDay
            sendrow.Item("EventLaenge") = ReadBackobs.sessions(j).sessionDurationMinutes
            sendrow.Item("EventMulti") = ReadBackobs.sessions(j).timeMultiplier
            Form_Server.DSet_Event.Tables("DataEvent").Rows.Add(sendrow)

        Next j


    End Sub

    ''' <summary>
    ''' Copies every control value into objcustom, rebuilds its sessions from the DataEvent rows,
    ''' and writes the indented JSON to event.json in jsonSettingDirCfg.
    ''' </summary>
    Public Sub Jsoncustomsave(ByVal jsonSettingDirCfg As String, ByVal SettingNameSave As String)

        Try
            ''Dateis sichern
            Dim track = Form_Server.comb_track.SelectedValue.ToString
            objcustom.track = track
            Dim ambientTemp = Form_Server.TrackBar_ATemp.Value
            ' Reverses the load scaling. Integer division with / yields a Double, so trackbar 300
            ' becomes 0.3.
            Dim cloudLevel = Form_Server.TrackBar_Clouds.Value / 1000
            Dim rain = Form_Server.TrackBar_Rain.Value / 1000
            Dim weatherRandomness = Form_Server.TrackBar_Zufall.Value
            objcustom.preRaceWaitingTimeSeconds = Form_Server.Num_sstartuiz.Value
            objcustom.sessionOverTimeSeconds = Form_Server.Num_raceoverz.Value
            objcustom.ambientTemp = ambientTemp
            objcustom.cloudLevel = cloudLevel
            objcustom.rain = rain
            objcustom.weatherRandomness = weatherRandomness
            objcustom.postQualySeconds = Form_Server.Num_QualifyTime.Value
            objcustom.postRaceSeconds = Form_Server.Num_WaitRennWE.Value
            objcustom.metaData = Form_Server.Txt_Meta.Text
            Dim simracerWeatherConditions As Integer
            If Form_Server.Chb_RainStop.Checked = True Then
                simracerWeatherConditions = 1
            Else
                ' An unchecked box is stored as -1, which the loaders read back as unchecked
                ' because only 1 counts as checked.
                simracerWeatherConditions = -1
            End If
            objcustom.simracerWeatherConditions = simracerWeatherConditions
            Dim isFixedConditionQualification As Integer
            If Form_Server.Chb_GripStop.Checked = True Then
                isFixedConditionQualification = 1
            Else
                isFixedConditionQualification = -1
            End If
            objcustom.isFixedConditionQualification = isFixedConditionQualification
            ' configVersion is always written as 1.
            objcustom.configVersion = 1
            Dim numRows As Integer = 0
            With Form_Server.DSet_Event


                numRows = .Tables("DataEvent").Rows.Count
                Console.WriteLine("RowCount:" & numRows)
                ' Reset arrays
                objcustom.sessions = Nothing

                ' The sessions array was just set to Nothing, so Preserve keeps nothing and this
                ' allocates numRows slots. Zero rows gives ReDim to -1, which is an empty array.
                ReDim Preserve objcustom.sessions(numRows - 1)

                Dim j = 0
                Dim event1 As Session
                Dim session2 As String
                Dim dTag As Integer
                For Each row As DataRow In .Tables("DataEvent").Rows
                    ' Matching is done against the current language's resource texts. Rows whose
                    ' text matches no case keep session2 from the previous row, or Nothing on the
                    ' first row.
                    Select Case row("EventTyp")
                        Case My.Resources.Resources_Lang.practice
                            session2 = "P"
                        Case My.Resources.Resources_Lang.qualifying
                            session2 = "Q"
                        Case My.Resources.Resources_Lang.race
                            session2 = "R"
                    End Select


                    ' Day texts map back to 1, 2 and 3, with the same carry-over from the previous
                    ' row when no text matches.
                    Select Case row("EventTag")
                        Case My.Resources.Resources_Lang.friday
                            dTag = 1
                        Case My.Resources.Resources_Lang.saturday
                            dTag = 2
                        Case My.Resources.Resources_Lang.sunday
                            dTag = 3
                    End Select


                    ' A new Session is created per row so that array slots never share one object.
                    event1 = New Module_JSONKlassen.Session
                    event1.sessionType = session2
                    event1.dayOfWeekend = dTag
                    event1.hourOfDay = row("EventStunde")
                    event1.sessionDurationMinutes = row("EventLaenge")
                    event1.timeMultiplier = row("EventMulti")
                    ' j advances in table row order, so the JSON sessions follow the grid order.
                    objcustom.sessions(j) = event1
                    j = j + 1

                Next row
                Dim EventPfad = jsonSettingDirCfg & "\event.json"
                ''Schreiben EventPfad
                Dim objson As String = JsonConvert.SerializeObject(objcustom, Formatting.Indented)
                ' The file is written only after all sessions have been filled in. Any earlier
                ' exception skips the write entirely.
                WriteJsonUTF16(EventPfad, objson)
            End With

        Catch ex As Exception
            ' All failures in the save are reported in this one message, and no file is written if
            ' the failure comes before WriteJsonUTF16.
            MessageBox.Show(My.Resources.Resources_Lang.erroexist & " " & vbLf & "Code: " & ex.Message, "Prozedur jsoncustomsave() ")
            Exit Sub
        End Try

    End Sub

End Module
End Namespace
