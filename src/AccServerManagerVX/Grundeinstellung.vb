Imports Newtonsoft.Json

Namespace AccServerManagerVX
''' <summary>
''' Holds three shared objects that every base-setting save fills field by field. Fields a save does
''' not set keep whatever value an earlier use left in them.
''' </summary>
Module Grundeinstellung
    Public objconfig As New accConf
    Public objsetting As New accSet
    Public objevents As New accEvents
    ''' <summary>
    ''' Set by the catch of any of the five Grund*save methods. Grundeinst clears it before the
    ''' saves and checks it afterwards; BasisTrack neither clears nor reads it.
    ''' </summary>
    Private grundSaveFehler As Boolean = False
    Public Sub Grundeinst()
        Try
            Dim AccSettingString As String = My.Resources.Resources_Lang.BasisSetting
            ' For example, GlobSettingPfad "D:\Acc\Settings" gives
            ' "D:\Acc\Settings\<BasisSetting>", with cfg, log and results below it.
            Dim AccSettingDir As String = GlobSettingPfad & "\" & AccSettingString
            ' The caller writes Server.ini of GlobSettingName right after this template.
            GlobSettingName = AccSettingString
            Dim JsonSettingDirCfg As String = AccSettingDir & "\cfg"
            Dim JsonSettingDirLog As String = AccSettingDir & "\log"
            Dim JsonSettingDirResult As String = AccSettingDir & "\results"
            'Ausgabeverzeichnis anlagen falls nicht vorhanden
            DirAction(GlobPfad & "\Eingangslisten", "create")

            'Einstellungsdarklung anlegeen falls nicht vorhaden.
            If DirAction(AccSettingDir, "exist") = 0 Then
                '0-verzeichnis nicht verfügbar - anlegen 
                DirAction(AccSettingDir, "create")
                ' The subfolders are created only when the setting folder itself was missing. An
                ' existing folder is used as it is.
                DirAction(JsonSettingDirCfg, "create")
                DirAction(JsonSettingDirLog, "create")
                DirAction(JsonSettingDirResult, "create")
            End If


            'Die Json-Datein anlegen
            grundSaveFehler = False
            ' Each save catches its own errors and only raises grundSaveFehler, so a failure in
            ' one file still lets the later files be written.
            GrundJsonconfigsave(JsonSettingDirCfg)
            GrundJsonSettingsave(JsonSettingDirCfg)
            GrundJsonEventssave(JsonSettingDirCfg)
            GrundEventRulesSave(JsonSettingDirCfg)
            GrundAssistrulesSave(JsonSettingDirCfg)
            ' One failed file skips both the undo step and the success message; the save's own
            ' error box has already been shown.
            If grundSaveFehler Then Exit Sub

            'Jetzt gibts ein undo zurück zur grunesteinstellung
            Check.CanUndoReset(Frm_Main)

        Catch ex As Exception
            ' Exit Sub here keeps the success message below from showing after an exception.
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur Grundeinst()")
            Exit Sub
        End Try
        ' Reached only when no exception occurred and none of the five saves failed.
        MessageBox.Show(My.Resources.Resources_Lang.basicsettingcreate)
    End Sub
    ''' <summary>
    ''' Overwrites six fields of the shared objconfig: TCP 9000, UDP 9001 and 35 connections, among
    ''' others. It then writes the object to cfg\configuration.json as indented JSON through
    ''' WriteJsonUTF16.
    ''' </summary>
    Public Sub GrundJsonconfigsave(ByVal JsonSettingDirCfg As String)
        Try
            Dim configdateipfad As String = JsonSettingDirCfg & "\" & "configuration.json"
            Dim serializedParent As String

            FileAction(configdateipfad, "delete")

            objconfig.udpPort = 9001
            objconfig.tcpPort = 9000
            objconfig.maxConnections = 35
            objconfig.configVersion = 1
            objconfig.registerToLobby = 1
            objconfig.lanDiscovery = 0

            serializedParent = JsonConvert.SerializeObject(objconfig, Formatting.Indented)
            WriteJsonUTF16(configdateipfad, serializedParent)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur GRundJsonconfigsave()")
            grundSaveFehler = True
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for settings.json: deletes the old file, sets the listed fields of the shared
    ''' objsetting, then serialises the whole object.
    ''' </summary>
    Public Sub GrundJsonSettingsave(ByVal JsonSettingDirCfg As String)
        'eine reine Temp-Json zum editieren der Setting-Datei vom Server
        Try
            Dim settingdateiPfad As String = JsonSettingDirCfg & "\" & "settings.json"
            Dim serializedParent As String

            FileAction(settingdateiPfad, "delete")

            objsetting.serverName = "ACC-Server -1- AccManager"
            objsetting.adminPassword = ""
            objsetting.carGroup = "FreeForAll"
            objsetting.trackMedalsRequirement = 0
            objsetting.safetyRatingRequirement = -1
            objsetting.racecraftRatingRequirement = -1
            objsetting.password = ""
            objsetting.spectatorPassword = ""

            objsetting.maxCarSlots = 30
            objsetting.isRaceLocked = 0
            objsetting.isPrepPhaseLocked = 0
            objsetting.dumpLeaderboards = 0
            objsetting.randomizeTrackWhenEmpty = 0
            objsetting.allowAutoDQ = 1
            objsetting.shortFormationLap = 1
            objsetting.dumpEntryList = 0
            objsetting.formationLapType = 3
            objsetting.configVersion = 1
            objsetting.ignorePrematureDisconnects = 1

            serializedParent = JsonConvert.SerializeObject(objsetting, Formatting.Indented)
            WriteJsonUTF16(settingdateiPfad, serializedParent)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur GrundJsonSettinggsave()")
            grundSaveFehler = True
        End Try
    End Sub
    ''' <summary>
    ''' Fills the shared objevents, including three sessions, and writes it to event.json.
    ''' BasisTrack relies on objevents still holding these values after this returns.
    ''' </summary>
    Public Sub GrundJsonEventssave(ByVal jsonSettingDirCfg As String)
        Try
            objevents.track = "nurburgring"
            objevents.preRaceWaitingTimeSeconds = 90
            objevents.sessionOverTimeSeconds = 60
            objevents.postQualySeconds = 30
            objevents.postRaceSeconds = 120
            objevents.ambientTemp = 20
            objevents.cloudLevel = 0
            objevents.rain = 0
            objevents.weatherRandomness = 0
            objevents.simracerWeatherConditions = -1
            objevents.isFixedConditionQualification = -1
            objevents.configVersion = 1
            objevents.metaData = ""

            ' Clearing first makes ReDim Preserve start from Nothing, so the result is a fresh
            ' three-slot array (indices 0 to 2) and none of the earlier sessions survive.
            objevents.sessions = Nothing
            ReDim Preserve objevents.sessions(2)

            ' A new Session is made for each slot. Reusing one object would leave all three slots
            ' pointing at the same session, which would end up as the race.
            Dim objsementry As New Session
            objsementry.sessionType = "P"
            objsementry.dayOfWeekend = 1
            objsementry.hourOfDay = 19
            objsementry.sessionDurationMinutes = 15
            objsementry.timeMultiplier = 1
            objevents.sessions(0) = objsementry

            objsementry = New Session
            objsementry.sessionType = "Q"
            objsementry.dayOfWeekend = 2
            objsementry.hourOfDay = 13
            objsementry.sessionDurationMinutes = 20
            objsementry.timeMultiplier = 1
            objevents.sessions(1) = objsementry

            objsementry = New Session
            objsementry.sessionType = "R"
            objsementry.dayOfWeekend = 3
            objsementry.hourOfDay = 15
            objsementry.sessionDurationMinutes = 30
            ' Only the race session runs at multiplier 2; practice and qualifying use 1.
            objsementry.timeMultiplier = 2
            objevents.sessions(2) = objsementry

            Dim eventdateiPfad As String = jsonSettingDirCfg + "\" + "event.json"
            Dim serializedParent As String = JsonConvert.SerializeObject(objevents, Formatting.Indented)
            WriteJsonUTF16(eventdateiPfad, serializedParent)
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": : " + vbLf + "Code: " + ex.Message, "Prozedur GrundJsonEventsave() ")
            grundSaveFehler = True
        End Try

    End Sub
    ''' <summary>
    ''' Uses a fresh eventrules object on each call instead of a shared one, so no values from
    ''' earlier calls carry over. The locals map one to one onto its fields.
    ''' </summary>
    Public Sub GrundEventRulesSave(ByVal erulesdir As String)
        Try
            Dim erulesdateipfad As String = erulesdir + "\" + "eventRules.json"
            Dim objEventrules As New eventrules
            Dim mandatoryPitstopCount As Integer = 0
            Dim maxDriversCount As Integer = 1
            Dim pitWindowLengthSec As Integer = -1
            Dim driverStintTimeSec As Integer = -1
            Dim maxTotalDrivingTime As Integer = -1
            Dim qualifyStandingType As Integer = 1
            Dim tyreSetCount As Integer = 1
            Dim isPitstopAllowedInPractice As Boolean = True
            Dim isRefuellingAllowedInRace As Boolean = True
            Dim isMandatoryPitstopRefuellingRequired As Boolean = False
            Dim isMandatoryPitstopTyreChangeRequired As Boolean = False
            Dim isMandatoryPitstopSwapDriverRequired As Boolean = False

            objEventrules.mandatoryPitstopCount = mandatoryPitstopCount
            objEventrules.pitWindowLengthSec = pitWindowLengthSec
            objEventrules.tyreSetCount = tyreSetCount
            objEventrules.maxDriversCount = maxDriversCount
            objEventrules.driverStintTimeSec = driverStintTimeSec
            objEventrules.qualifyStandingType = qualifyStandingType
            objEventrules.isPitstopAllowedInPractice = isPitstopAllowedInPractice
            objEventrules.isRefuellingAllowedInRace = isRefuellingAllowedInRace
            objEventrules.isMandatoryPitstopRefuellingRequired = isMandatoryPitstopRefuellingRequired
            objEventrules.isMandatoryPitstopTyreChangeRequired = isMandatoryPitstopTyreChangeRequired
            objEventrules.isMandatoryPitstopSwapDriverRequired = isMandatoryPitstopSwapDriverRequired
            objEventrules.maxTotalDrivingTime = maxTotalDrivingTime

            Dim serializedParent As String = JsonConvert.SerializeObject(objEventrules, Formatting.Indented)
            WriteJsonUTF16(erulesdateipfad, serializedParent)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Fehler in Prozedur EventRulesSave()")
            grundSaveFehler = True
        End Try
    End Sub
    ''' <summary>
    ''' Also builds a new assistrules object each time. Only the nine fields set below are given
    ''' values here.
    ''' </summary>
    Public Sub GrundAssistrulesSave(ByVal JsonSettingDirCfg As String)
        Dim assistrulesdaten As New assistrules
        Try
            Dim assistdateipfad As String = JsonSettingDirCfg + "\" + "assistRules.json"
            Dim serializedParent As String
            Dim temp As Integer = 0

            FileAction(assistdateipfad, "delete")

            ' temp only carries the value 100 into stabilityControlLevelMax.
            temp = 100
            assistrulesdaten.stabilityControlLevelMax = temp
            assistrulesdaten.disableAutosteer = 0
            assistrulesdaten.disableAutoLights = 0
            assistrulesdaten.disableAutoWiper = 0
            assistrulesdaten.disableAutoEngineStart = 0
            assistrulesdaten.disableAutoPitLimiter = 0
            assistrulesdaten.disableAutoGear = 0
            assistrulesdaten.disableAutoClutch = 0
            assistrulesdaten.disableIdealLine = 0

            serializedParent = JsonConvert.SerializeObject(assistrulesdaten, Formatting.Indented)
            WriteJsonUTF16(assistdateipfad, serializedParent)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur GrundAssistrulesSave()")
            grundSaveFehler = True
        End Try
    End Sub
    ' The track templates of Form_Server's pack buttons: each makes the profile "Basis_<Track>"
    ' with the five JSON files of Grundeinst, its event set on that track (a track key of ACCTracks).
    Public Sub Basis_Monza()
        BasisTrack("Basis_Monza", "monza")
    End Sub
    Public Sub Basis_Zolder()
        BasisTrack("Basis_Zolder", "zolder")
    End Sub
    Public Sub Basis_BrandsHatch()
        BasisTrack("Basis_BrandsHatch", "brands_hatch")
    End Sub
    Public Sub Basis_Silverstone()
        BasisTrack("Basis_Silverstone", "silverstone")
    End Sub
    Public Sub Basis_PaulRicard()
        BasisTrack("Basis_PaulRicard", "paul_ricard")
    End Sub
    Public Sub Basis_Misano()
        BasisTrack("Basis_Misano", "misano")
    End Sub
    Public Sub Basis_Spa()
        BasisTrack("Basis_Spa", "spa")
    End Sub
    Public Sub Basis_Nuerburgring()
        BasisTrack("Basis_Nuerburgring", "nurburgring")
    End Sub
    Public Sub Basis_Barcelona()
        BasisTrack("Basis_Barcelona", "barcelona")
    End Sub
    Public Sub Basis_Hungaroring()
        BasisTrack("Basis_Hungaroring", "hungaroring")
    End Sub
    Public Sub Basis_Zandvoort()
        BasisTrack("Basis_Zandvoort", "zandvoort")
    End Sub
    Public Sub Basis_Kyalami()
        BasisTrack("Basis_Kyalami", "kyalami")
    End Sub
    Public Sub Basis_MountPanorama()
        BasisTrack("Basis_MountPanorama", "mount_panorama")
    End Sub
    Public Sub Basis_Suzuka()
        BasisTrack("Basis_Suzuka", "suzuka")
    End Sub
    Public Sub Basis_LagunaSeca()
        BasisTrack("Basis_LagunaSeca", "laguna_seca")
    End Sub
    Public Sub Basis_Imola()
        BasisTrack("Basis_Imola", "imola")
    End Sub
    Public Sub Basis_OultonPark()
        BasisTrack("Basis_OultonPark", "oulton_park")
    End Sub
    Public Sub Basis_Donington()
        BasisTrack("Basis_Donington", "donington")
    End Sub
    Public Sub Basis_Snetterton()
        BasisTrack("Basis_Snetterton", "snetterton")
    End Sub
    Public Sub Basis_Cota()
        BasisTrack("Basis_Cota", "cota")
    End Sub
    Public Sub Basis_Indianapolis()
        BasisTrack("Basis_Indianapolis", "indianapolis")
    End Sub
    Public Sub Basis_WatkinsGlen()
        BasisTrack("Basis_WatkinsGlen", "watkins_glen")
    End Sub
    Public Sub Basis_Valencia()
        BasisTrack("Basis_Valencia", "valencia")
    End Sub
    ''' <summary>
    ''' Unlike Grundeinst, always creates cfg, log and results and leaves GlobSettingName alone. For
    ''' example, BasisTrack("Basis_Spa", "spa") writes the five files under
    ''' GlobSettingPfad\Basis_Spa\cfg, then rewrites event.json with track "spa".
    ''' </summary>
    Public Sub BasisTrack(ByVal SettingName As String, ByVal Track As String)
        Try
            Dim JsonSettingDirCfg As String = GlobSettingPfad & "\" & SettingName & "\cfg"
            DirAction(JsonSettingDirCfg, "create")
            DirAction(GlobSettingPfad & "\" & SettingName & "\log", "create")
            DirAction(GlobSettingPfad & "\" & SettingName & "\results", "create")

            ' Errors inside these five saves are caught within them and set grundSaveFehler, which
            ' is not checked here, so execution always goes on to the track rewrite.
            GrundJsonconfigsave(JsonSettingDirCfg)
            GrundJsonSettingsave(JsonSettingDirCfg)
            GrundJsonEventssave(JsonSettingDirCfg)
            GrundEventRulesSave(JsonSettingDirCfg)
            GrundAssistrulesSave(JsonSettingDirCfg)

            ' Works only because GrundJsonEventssave has just filled objevents. The shared object
            ' keeps this track afterwards, until the next events save resets it to nurburgring.
            objevents.track = Track
            WriteJsonUTF16(JsonSettingDirCfg & "\event.json", JsonConvert.SerializeObject(objevents, Formatting.Indented))
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur BasisTrack()")
        End Try
    End Sub
End Module
End Namespace
