' Moves the session rules in settings.json of a named setting folder between the shared
' objconfsetting object and Form_Server. JsonSetttingload reads the file and turns each 0/1 flag
' into a check box, the rating requirements into track bars with labels, and the lap type and car
' group into radio buttons. JsonSettingsave runs the same mapping backwards and writes the object
' out as indented JSON. The save fills the object that the load created, so fields with no control
' keep their loaded values.
Imports Newtonsoft.Json
Namespace AccServerManagerV4
Module accsetting
    ''' <summary>
    ''' Set only by JsonSetttingload; JsonSettingsave writes into this same instance, so it needs a
    ''' prior load.
    ''' </summary>
    Public objconfsetting As Module_JSONKlassen.accSet

    Sub JsonSetttingload(ByVal LoadSettingName As String)
        Dim JsonSettingSetDir1 As String = GlobSettingPfad + "\" + LoadSettingName + "\cfg\settings.json"
        ' No Try block surrounds this load, so a failure while deserializing or while setting a
        ' control goes up to the caller. For example, a track bar value outside its Minimum to
        ' Maximum range fails here.
        If FileAction(JsonSettingSetDir1, "exist") = 1 Then
            Dim jsonString As String = ReadJson(JsonSettingSetDir1)
            If jsonString = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage + vbLf + "Datei: settings.json", "Prozedur JsonSetttingload()")
                Exit Sub
            End If
            objconfsetting = JsonConvert.DeserializeObject(Of Module_JSONKlassen.accSet)(jsonString)

            Dim SLock1, QLock1, AutDQ1, sicherung1, Leadboardlogs1, Random1, erundekurze1, Vorzeitig1 As Boolean
            Dim Racecraft1, Safety1, medallons1 As Integer

            ' Only 1 counts as on; every other stored number clears the check box. The flags below
            ' follow the same rule.
            If objconfsetting.isRaceLocked = 1 = True Then
                SLock1 = True
            Else
                SLock1 = False
            End If

            If objconfsetting.isPrepPhaseLocked = 1 = True Then
                QLock1 = True
            Else
                QLock1 = False
            End If

            If objconfsetting.dumpLeaderboards = 1 = True Then
                Leadboardlogs1 = True
            Else
                Leadboardlogs1 = False
            End If

            If objconfsetting.randomizeTrackWhenEmpty = 1 = True Then
                Random1 = True
            Else
                Random1 = False
            End If

            If objconfsetting.shortFormationLap = 1 = True Then
                erundekurze1 = True
            Else
                erundekurze1 = False
            End If

            If objconfsetting.allowAutoDQ = 1 = True Then
                AutDQ1 = True
            Else
                AutDQ1 = False
            End If

            If objconfsetting.dumpEntryList = 1 = True Then
                sicherung1 = True
            Else
                sicherung1 = False
            End If

            ' -1 in the file means no requirement and is shown as 0 on the track bar. The save
            ' turns 0 back into -1, so a stored 0 and a stored -1 both come back as -1.
            If objconfsetting.racecraftRatingRequirement = -1 Then
                Racecraft1 = 0
            Else
                Racecraft1 = objconfsetting.racecraftRatingRequirement
            End If

            If objconfsetting.safetyRatingRequirement = -1 Then
                Safety1 = 0
            Else
                Safety1 = objconfsetting.safetyRatingRequirement
            End If

            ' Track medals are copied without the -1 mapping, both here and in the save.
            medallons1 = objconfsetting.trackMedalsRequirement

            If objconfsetting.ignorePrematureDisconnects = 1 = True Then
                Vorzeitig1 = True
            Else
                Vorzeitig1 = False
            End If

            ' Lap type 2 has no button, and any value not listed leaves the radio buttons as they
            ' were; RadB_FLap3 stands for 3.
            Select Case objconfsetting.formationLapType
                Case 0
                    Form_Server.RadB_FLap1.Checked = True
                Case 1
                    Form_Server.RadB_FLap2.Checked = True
                Case 3
                    Form_Server.RadB_FLap3.Checked = True
                Case 4
                    Form_Server.RadB_FLap4.Checked = True
                Case 5
                    Form_Server.RadB_FLap5.Checked = True
            End Select

            ' An unrecognised group name leaves the previous radio choice in place.
            Select Case objconfsetting.carGroup
                Case "FreeForAll"
                    Form_Server.CarGroup1.Checked = True
                Case "GT3"
                    Form_Server.CarGroup2.Checked = True
                Case "GT4"
                    Form_Server.CarGroup3.Checked = True
                Case "GTC"
                    Form_Server.CarGroup4.Checked = True
            End Select

            Form_Server.txt_servername.Text = objconfsetting.serverName
            Form_Server.txt_servadminpw.Text = objconfsetting.adminPassword
            Form_Server.TrackBar_RaceCraft.Value = Racecraft1
            Form_Server.TrackBar_Safety.Value = Safety1
            Form_Server.TrackBar_TrackM.Value = medallons1
            ' Labels show the same numbers as the track bars, converted to text.
            Form_Server.Label_RaceCraft.Text = Racecraft1
            Form_Server.Label_Savety.Text = Safety1
            Form_Server.Label_TrackM.Text = medallons1
            Form_Server.Chb_ServerLock.Checked = SLock1
            Form_Server.Chb_QualyLock.Checked = QLock1
            Form_Server.Chb_AutoDQ.Checked = AutDQ1
            Form_Server.Chb_EListeSave.Checked = sicherung1
            Form_Server.txt_servpw.Text = objconfsetting.password
            Form_Server.Num_MaxCarSlots.Value = objconfsetting.maxCarSlots
            Form_Server.txtZuschauerPW.Text = objconfsetting.spectatorPassword
            Form_Server.Chb_Leaderboard.Checked = Leadboardlogs1
            Form_Server.Chb_ErundeKurz.Checked = erundekurze1
            Form_Server.txt_settings.Text = LoadSettingName
            Form_Server.Chb_RaceRandom.Checked = Random1
            Form_Server.Chb_VorzAbbruch.Checked = Vorzeitig1
        Else
            MsgBox(My.Resources.Resources_Lang.settingnofind)
        End If
    End Sub

    'Speichern der Settings.json
    Sub JsonSettingsave(ByVal JsonSettingDirCfg As String)
        Try
            Dim JsonSettingSet As String = JsonSettingDirCfg + "\settings.json"

            ' The old file is removed before the new content is written. Unlike the configuration
            ' save, no temporary copy is used in between.
            FileAction(JsonSettingSet, "delete")

            Dim slock As Integer
            Dim qLock As Integer
            Dim autoDQ As Integer
            Dim logZip As Integer
            Dim Random As Integer
            Dim OneFgebe As Integer
            Dim Sicherung As Integer
            Dim Racecraft As Integer
            Dim Safety As Integer
            Dim Track As Integer
            Dim ignorePrematureDisconnects As Integer

            'server locked. They (the players) cannot join the server after the Race has started, unless people quit during the race.
            If Form_Server.Chb_ServerLock.Checked = True Then
                slock = 1
            Else
                slock = 0
            End If

            'If they (the players) must wait for each other in free practice before leaving and joining again into the server.
            If Form_Server.Chb_QualyLock.Checked = True Then
                qLock = 1
            Else
                qLock = 0
            End If

            If Form_Server.Chb_Leaderboard.Checked = True Then
                logZip = 1
            Else
                logZip = 0
            End If

            If Form_Server.Chb_RaceRandom.Checked = True Then
                Random = 1
            Else
                Random = 0
            End If

            If Form_Server.Chb_ErundeKurz.Checked = True Then
                OneFgebe = 1
            Else
                OneFgebe = 0
            End If

            If Form_Server.Chb_AutoDQ.Checked = True Then
                autoDQ = 1
            Else
                autoDQ = 0
            End If

            If Form_Server.Chb_EListeSave.Checked = True Then
                Sicherung = 1
            Else
                Sicherung = 0
            End If

            ' 0 on the track bar means no requirement and is stored as -1, matching the load. For
            ' example, value 3 is stored as 3 and value 0 as -1.
            If Form_Server.TrackBar_RaceCraft.Value = 0 Then
                Racecraft = -1
            Else
                Racecraft = Form_Server.TrackBar_RaceCraft.Value
            End If

            If Form_Server.TrackBar_Safety.Value = 0 Then
                Safety = -1
            Else
                Safety = Form_Server.TrackBar_Safety.Value
            End If

            Track = Form_Server.TrackBar_TrackM.Value

            If Form_Server.Chb_VorzAbbruch.Checked = True Then
                ignorePrematureDisconnects = 1
            Else
                ignorePrematureDisconnects = 0
            End If

            ' Select Case True takes the first checked button; if none is checked,
            ' formationLapType keeps the value read at load.
            Select Case True
                Case Form_Server.RadB_FLap1.Checked
                    objconfsetting.formationLapType = 0
                Case Form_Server.RadB_FLap2.Checked
                    objconfsetting.formationLapType = 1
                Case Form_Server.RadB_FLap3.Checked
                    objconfsetting.formationLapType = 3
                Case Form_Server.RadB_FLap4.Checked
                    objconfsetting.formationLapType = 4
                Case Form_Server.RadB_FLap5.Checked
                    objconfsetting.formationLapType = 5
            End Select

            ' Same first-checked rule; with no group ticked, carGroup keeps its loaded value.
            Select Case True
                Case Form_Server.CarGroup1.Checked
                    objconfsetting.carGroup = "FreeForAll"
                Case Form_Server.CarGroup2.Checked
                    objconfsetting.carGroup = "GT3"
                Case Form_Server.CarGroup3.Checked
                    objconfsetting.carGroup = "GT4"
                Case Form_Server.CarGroup4.Checked
                    objconfsetting.carGroup = "GTC"
            End Select

            objconfsetting.serverName = Form_Server.txt_servername.Text
            objconfsetting.adminPassword = Form_Server.txt_servadminpw.Text
            objconfsetting.trackMedalsRequirement = Track
            objconfsetting.safetyRatingRequirement = Safety
            objconfsetting.racecraftRatingRequirement = Racecraft
            objconfsetting.isRaceLocked = slock
            objconfsetting.isPrepPhaseLocked = qLock
            objconfsetting.allowAutoDQ = autoDQ
            objconfsetting.password = Form_Server.txt_servpw.Text
            objconfsetting.maxCarSlots = Form_Server.Num_MaxCarSlots.Value
            objconfsetting.spectatorPassword = Form_Server.txtZuschauerPW.Text
            objconfsetting.dumpLeaderboards = logZip
            objconfsetting.dumpEntryList = Sicherung
            objconfsetting.randomizeTrackWhenEmpty = Random
            objconfsetting.shortFormationLap = OneFgebe
            ' configVersion is set to 1 on every save, whatever the file held before.
            objconfsetting.configVersion = 1
            objconfsetting.ignorePrematureDisconnects = ignorePrematureDisconnects

            Dim json As String = JsonConvert.SerializeObject(objconfsetting, Formatting.Indented)
            ' Writes the indented JSON to the path deleted above. Any error here or earlier in the
            ' method is caught and shown in a message box instead of reaching the caller.
            WriteJsonUTF16(JsonSettingSet, json)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " & ex.Message, "Prozedur JsonSettinggsave()")
        End Try
    End Sub
End Module
End Namespace
