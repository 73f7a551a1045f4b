' Moves dedicated-server options between two JSON files in a named setting's cfg folder and the
' controls on Form_Server. settings.json is handled by the accsetting module and
' configuration.json by the accconfig module. Each load reads the file with ReadJson, deserializes
' it with Newtonsoft into accSet or accConf, converts the file's values into control values and
' fills the form. Each save reads the same controls back, converts the values the other way,
' deletes the old file, serializes the object indented and writes it with WriteJsonUTF16. A save
' writes whatever the form currently holds, so the form controls are the state shared by every
' procedure here.
Imports System
Imports Microsoft.VisualBasic.FileIO

Imports Newtonsoft.Json
'JSON Dokumentation: https://www.newtonsoft.com/json/help/html/SerializingJSON.htm

Namespace AccServerManagerVX
Module accsetting
    ''' <summary>
    ''' Builds the path as GlobSettingPfad\&lt;name&gt;\cfg\settings.json. If the file is missing,
    ''' it shows settingnofind, and if ReadJson returns "Fail", it shows the codepage error; in both
    ''' cases the form is left untouched. There is no Try here, so exceptions from deserializing or
    ''' from assigning control values go to the caller.
    ''' </summary>
    Sub JsonSetttingload(ByVal LoadSettingName As String)

        Dim SLoad As New accSet
        'Prüfe ob die datei vorhanden ist
        Dim SettFile2 As String = GlobSettingPfad & "\" & LoadSettingName & "\cfg\settings.json"


        If FileAction(SettFile2, "exist") = 1 Then 'Datei vorhanden
            Dim jsonread As String = ReadJson(SettFile2)
            If jsonread = "Fail" Then
                MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: settings.json", "Prozedur JsonSetttingload()")
                Exit Sub
            End If

            Dim objSettings As accSet = JsonConvert.DeserializeObject(Of accSet)(jsonread)

            Dim ie As Boolean
            Dim iq As Boolean
            Dim dl As Boolean
            Dim zb As Boolean
            Dim fd As Boolean
            Dim ar As Boolean
            Dim impl As Boolean
            Dim zw As Integer
            Dim tl As Integer
            Dim fls As Integer
            Dim btprem As Boolean

            ' Only the exact value 1 becomes True. Any other number, such as 0 or 2, leaves the
            ' checkbox unchecked.
            If objSettings.isRaceLocked = 1 Then : ie = True : Else : ie = False : End If
            If objSettings.isPrepPhaseLocked = 1 Then : iq = True : Else : iq = False : End If
            If objSettings.dumpLeaderboards = 1 Then : dl = True : Else : dl = False : End If
            If objSettings.randomizeTrackWhenEmpty = 1 Then : zb = True : Else : zb = False : End If
            If objSettings.shortFormationLap = 1 Then : fd = True : Else : fd = False : End If
            If objSettings.allowAutoDQ = 1 Then : ar = True : Else : ar = False : End If
            If objSettings.dumpEntryList = 1 Then : impl = True : Else : impl = False : End If

            ' In the file, -1 means no rating requirement, and the trackbar shows it as 0. For
            ' example, -1 gives zw = 0 and label "0", while 5 stays 5. trackMedalsRequirement is
            ' copied unchanged with no sentinel mapping.
            If objSettings.racecraftRatingRequirement = -1 Then : zw = 0 : Else : zw = objSettings.racecraftRatingRequirement : End If
            If objSettings.safetyRatingRequirement = -1 Then : tl = 0 : Else : tl = objSettings.safetyRatingRequirement : End If
            fls = objSettings.trackMedalsRequirement
            If objSettings.ignorePrematureDisconnects = 1 Then : btprem = True : Else : btprem = False : End If

            ' The file values 0, 1, 3, 4 and 5 map to the five radio buttons in order. A value of
            ' 2, or any value not listed, matches no case, and the radio button checked before
            ' stays checked.
            Select Case objSettings.formationLapType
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

            'Fahrzeugklassen
            Select Case objSettings.carGroup
                ' The group name must match one of these literals exactly. An unmatched name
                ' leaves the previous car-group selection in place.
                Case "FreeForAll" : Form_Server.CarGroup1.Checked = True
                Case "GT3" : Form_Server.CarGroup2.Checked = True
                Case "GT4" : Form_Server.CarGroup3.Checked = True
                Case "GTC" : Form_Server.CarGroup4.Checked = True
                Case "TCX" : Form_Server.CarGroup5.Checked = True
            End Select
            Form_Server.txt_servername.Text = objSettings.serverName
            Form_Server.txt_servadminpw.Text = objSettings.adminPassword
            ' TrackBar.Value throws ArgumentOutOfRangeException when the number lies outside the
            ' control's Minimum..Maximum. Because this Sub has no Try, that exception leaves the
            ' form partly filled.
            Form_Server.TrackBar_RaceCraft.Value = zw
            Form_Server.TrackBar_Safety.Value = tl
            Form_Server.TrackBar_TrackM.Value = fls
            Form_Server.Label_RaceCraft.Text = CStr(zw)
            Form_Server.Label_Savety.Text = CStr(tl)
            Form_Server.Label_TrackM.Text = CStr(fls)
            'checkboxen
            Form_Server.Chb_ServerLock.Checked = ie
            Form_Server.Chb_QualyLock.Checked = iq
            Form_Server.Chb_AutoDQ.Checked = ar
            Form_Server.Chb_EListeSave.Checked = impl
            Form_Server.txt_servpw.Text = objSettings.password
            ' NumericUpDown.Value likewise throws when maxCarSlots falls outside the control's
            ' range.
            Form_Server.Num_MaxCarSlots.Value = objSettings.maxCarSlots


            Form_Server.txtZuschauerPW.Text = objSettings.spectatorPassword
            Form_Server.Chb_Leaderboard.Checked = dl
            Form_Server.Chb_ErundeKurz.Checked = fd
            ' txt_settings records which setting name the form now shows.
            Form_Server.txt_settings.Text = LoadSettingName
            Form_Server.Chb_RaceRandom.Checked = zb
            Form_Server.Chb_VorzAbbruch.Checked = btprem
        Else
            MsgBox(My.Resources.Resources_Lang.settingnofind)
        End If
    End Sub
    ''' <summary>
    ''' The parameter is the full cfg directory rather than a setting name. The procedure rebuilds
    ''' every field of settings.json from the form, so values not shown on the form are not carried
    ''' over from the old file.
    ''' </summary>
    Sub JsonSettingsave(ByVal JsonSettingDirCfg As String)
        Try

            Dim settingData As New accSet
            Dim lr As Integer
            Dim qr As Integer
            Dim dump As Integer
            Dim ersand As Integer
            Dim formr As Integer
            Dim autodqr As Integer
            Dim impent As Integer
            Dim RaceCraft As Integer
            Dim Safety As Integer
            Dim Tracklock As Integer
            Dim btprem As Integer

            Dim SettFile As String = JsonSettingDirCfg & "\" & "settings.json"
            ' The old file is removed before the new content is built. A failure later in this
            ' Try, for example in WriteJsonUTF16, leaves no settings.json at all.
            FileAction(SettFile, "delete") 'Lösche Alte Datei

            If Form_Server.Chb_ServerLock.Checked = True Then : lr = 1 : Else : lr = 0 : End If
            If Form_Server.Chb_QualyLock.Checked = True Then : qr = 1 : Else : qr = 0 : End If
            If Form_Server.Chb_Leaderboard.Checked = True Then : dump = 1 : Else : dump = 0 : End If
            If Form_Server.Chb_RaceRandom.Checked = True Then : ersand = 1 : Else : ersand = 0 : End If
            If Form_Server.Chb_ErundeKurz.Checked = True Then : formr = 1 : Else : formr = 0 : End If
            If Form_Server.Chb_AutoDQ.Checked = True Then : autodqr = 1 : Else : autodqr = 0 : End If
            If Form_Server.Chb_EListeSave.Checked = True Then : impent = 1 : Else : impent = 0 : End If

            ' This reverses the load mapping: a trackbar at 0 is stored as -1 and any other
            ' position is stored as it is. For example, 0 becomes -1 and 3 becomes 3.
            If Form_Server.TrackBar_RaceCraft.Value = 0 Then : RaceCraft = -1 : Else : RaceCraft = Form_Server.TrackBar_RaceCraft.Value : End If
            If Form_Server.TrackBar_Safety.Value = 0 Then : Safety = -1 : Else : Safety = Form_Server.TrackBar_Safety.Value : End If
            Tracklock = Form_Server.TrackBar_TrackM.Value
            If Form_Server.Chb_VorzAbbruch.Checked = True Then : btprem = 1 : Else : btprem = 0 : End If

            ' Select Case True takes the first checked radio button. If none is checked,
            ' formationLapType keeps the default value from the new accSet.
            Select Case True
                Case Form_Server.RadB_FLap1.Checked : settingData.formationLapType = 0
                Case Form_Server.RadB_FLap2.Checked : settingData.formationLapType = 1
                Case Form_Server.RadB_FLap3.Checked : settingData.formationLapType = 3
                Case Form_Server.RadB_FLap4.Checked : settingData.formationLapType = 4
                Case Form_Server.RadB_FLap5.Checked : settingData.formationLapType = 5
            End Select

            Select Case True
                Case Form_Server.CarGroup1.Checked : settingData.carGroup = "FreeForAll"
                Case Form_Server.CarGroup2.Checked : settingData.carGroup = "GT3"
                Case Form_Server.CarGroup3.Checked : settingData.carGroup = "GT4"
                Case Form_Server.CarGroup4.Checked : settingData.carGroup = "GTC"
                Case Form_Server.CarGroup5.Checked : settingData.carGroup = "TCX"
            End Select

            settingData.serverName = Form_Server.txt_servername.Text
            settingData.adminPassword = Form_Server.txt_servadminpw.Text
            settingData.trackMedalsRequirement = Tracklock
            settingData.safetyRatingRequirement = Safety
            settingData.racecraftRatingRequirement = RaceCraft
            settingData.isRaceLocked = lr
            settingData.isPrepPhaseLocked = qr
            settingData.allowAutoDQ = autodqr
            settingData.password = Form_Server.txt_servpw.Text
            settingData.maxCarSlots = Convert.ToInt32(Form_Server.Num_MaxCarSlots.Value)
            settingData.spectatorPassword = Form_Server.txtZuschauerPW.Text
            settingData.dumpLeaderboards = dump
            settingData.dumpEntryList = impent
            settingData.randomizeTrackWhenEmpty = ersand
            settingData.shortFormationLap = formr
            ' configVersion is written as 1 on every save, whatever the file held before.
            settingData.configVersion = 1
            settingData.ignorePrematureDisconnects = btprem

            ' Formatting.Indented gives one property per line, which keeps the file readable when
            ' edited by hand.
            Dim serializedResult As String = JsonConvert.SerializeObject(settingData, Formatting.Indented)
            WriteJsonUTF16(SettFile, serializedResult)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur JsonSettinggsave()")
        End Try
    End Sub


End Module
Module accconfig
    ''' <summary>
    ''' Uses the same path scheme as JsonSetttingload but for configuration.json. Unlike that Sub,
    ''' everything here is inside a Try, so a range or parse error is shown as a message box instead
    ''' of reaching the caller.
    ''' </summary>
    Sub Jsonconfigload(ByVal LoadSettingName As String)
        Try

            ' objConfig starts as a new accConf so the publicIP check below still runs when the
            ' file is missing.
            Dim objConfig As New accConf

            Dim ConfFile As String = GlobSettingPfad & "\" & LoadSettingName & "\cfg\configuration.json"

            If FileAction(ConfFile, "exist") = 1 Then 'Datei vorhanden
                Dim jsonread As String = ReadJson(ConfFile)
                ' Exit Sub on "Fail" also skips the Chb_PublicIP update further down.
                If jsonread = "Fail" Then
                    MessageBox.Show(My.Resources.Resources_Lang.errorcodepage & vbLf & "Datei: configuration.json", "Prozedur Jsonconfigload()")
                    Exit Sub
                End If

                objConfig = JsonConvert.DeserializeObject(Of accConf)(jsonread)
                Dim vr As Boolean
                Dim wr As Boolean

                If objConfig.registerToLobby = 1 Then : vr = True : Else : vr = False : End If
                If objConfig.lanDiscovery = 1 Then : wr = True : Else : wr = False : End If

                ' The ports are shown as plain text. Jsonconfigsave parses them back with CInt.
                Form_Server.txt_udp.Text = CStr(objConfig.udpPort)
                Form_Server.txt_tcp.Text = CStr(objConfig.tcpPort)

                Form_Server.Chb_LANErk.Checked = wr

                ' Assigning a value outside Num_Maxclients' range throws. The Catch below shows
                ' the error, and only the controls set before this line have changed.
                Form_Server.Num_Maxclients.Value = objConfig.maxConnections
                Form_Server.Chb_ServerLobby.Checked = vr
                Form_Server.txt_PublicIP.Text = objConfig.publicIP

                Form_Server.txt_settings.Text = LoadSettingName

            Else
                MsgBox(My.Resources.Resources_Lang.settingnofind)
            End If

            ' The checkbox follows whether publicIP has text. In Visual Basic, a Nothing string
            ' compares equal to "", so a missing value unchecks it.
            If objConfig.publicIP <> "" Then
                Form_Server.Chb_PublicIP.Checked = True
            Else
                Form_Server.Chb_PublicIP.Checked = False
            End If

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur jsonconfigload()")
        End Try
    End Sub
    ''' <summary>
    ''' This writes configuration.json into the given cfg directory from the network controls. The
    ''' two checkboxes are stored as 1 or 0.
    ''' </summary>
    Sub Jsonconfigsave(ByVal JsonSettingDirCfg As String)
        Try

            Dim confdatei As New accConf
            Dim lan As Integer
            Dim ser As Integer

            Dim ConfTmpFile As String = JsonSettingDirCfg & "\" & "configuration.json"

            If Form_Server.Chb_ServerLobby.Checked = True Then : ser = 1 : Else : ser = 0 : End If
            If Form_Server.Chb_LANErk.Checked = True Then : lan = 1 : Else : lan = 0 : End If

            ' CInt throws for empty or non-numeric text. The exception is caught below and shown
            ' as a message, and the old configuration.json stays.
            confdatei.udpPort = CInt(Form_Server.txt_udp.Text)
            confdatei.tcpPort = CInt(Form_Server.txt_tcp.Text)
            ' Steps after this delete run with the old file already gone, so a failure in
            ' serializing or writing leaves no configuration.json.
            FileAction(ConfTmpFile, "delete") 'Lösche Alte Datei
            confdatei.maxConnections = Convert.ToInt32(Form_Server.Num_Maxclients.Value)
            confdatei.registerToLobby = ser
            confdatei.lanDiscovery = lan
            confdatei.publicIP = Form_Server.txt_PublicIP.Text
            ' As in settings.json, configVersion is always written as 1.
            confdatei.configVersion = 1


            Dim serializedResult As String = JsonConvert.SerializeObject(confdatei, Formatting.Indented)
            WriteJsonUTF16(ConfTmpFile, serializedResult)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur jsonconfigsave()")
        End Try
    End Sub

End Module
End Namespace
