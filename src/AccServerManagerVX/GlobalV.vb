Namespace AccServerManagerVX
    ' The program's global values: paths, licence, options, update, database, current and autostart server, timers and UI flags.
    Public Module GlobalV
        ' Paths
        Public GlobPfad, GlobSettingPfad, GlobAccServerPfad, GlobAppPfad As String
        ''' <summary>
        ''' Starts as an empty string, while the other path fields in these lines start as Nothing
        ''' until something assigns them.
        ''' </summary>
        Public GlobPfadExport As String = ""
        Public GlobAutostartSettingPfad, GlobCarLiverySettings, GlobACCLoggingPfad, GlobMyCustomAccServer As String
        Public GlobCommonData, GlobCommonDataV4, GlobPfadV4, GlobDocAll, GlobSettingDir, GlobDBBackupFile As String

        ' Licence and its limits
        Public GlobLizenzName, GlobLizenzSerial, GlobUserLizenzName, GlobSupportStatus, GlobSupportVersion As String
        ''' <summary>
        ''' Start values of the licence fields; the three counts below are plain integers with no
        ''' bound checked in this module.
        ''' </summary>
        Public GlobLizenzVersion As String = "Standard"
        Public GlobVersionbeta As String = " - Community"
        Public GlobTeamCount As Integer = 10
        Public GlobDriverCount As Integer = 25
        Public GlobElisteCount As Integer = 1

        ' Copies of the licence DLL's answers
        Public GlobProtLizenzAktiv As Boolean
        Public GlobProtLizenzErstellt, GlobProtLizenzAblauf As Date
        ''' <summary>
        ''' Nullable, so an absent extension can be told apart from a real date; the two Date fields
        ''' above default to the minimum Date instead.
        ''' </summary>
        Public GlobProtLizenzVerlaengert As Date?
        Public GlobProtLizenzDays As Integer
        Public GlobProtLizenzCheckDatum, GlobProtLizenz, GlobProtLizenzCode, GlobProtLizenznehmer, GlobProtFirma, GlobProtLizenzSerial As String
        Public GlobProtLizenzVersionKey, GlobProtLizenzProgrammVersion, GlobProtLizenzUserKey, GlobProtStatusStart, GlobProtStatusKeyRead As String
        Public GlobProtStatusLizenzAktiv, GlobProtStatusCheckDatum, GlobProtStatusBlacklistet As String

        ' Options (accmanager.ini)
        Public GlobLanguage As String = "DE"
        Public GlobUseFTP As Boolean = False
        Public GlobPDBUpdate As Boolean = True
        Public GlobLoadLastSetting As Boolean = False
        Public GlobToolTipSet As Boolean = True
        Public GlobAutoUpdate As Boolean = True
        Public GlobAccsmLogging As Boolean = False
        Public GlobLiveWetterAktiv As Boolean = False
        Public GlobLiveWetterPrivat As Boolean = True
        Public GlobABereich As Integer = 0
        ''' <summary>
        ''' Defaults to the same resource name that Grundeinst uses as the folder of the base
        ''' setting. The resource is read when the module's fields are first initialised.
        ''' </summary>
        Public GlobLastSetting As String = My.Resources.Resources_Lang.BasisSetting
        Public GlobWaitTimeServerStart As Integer = 1500
        Public GlobOpenWeatherApiKey As String = ""
        ''' <summary>
        ''' The bound 7 is an upper index, so the array has eight slots, 0 to 7, all Nothing at
        ''' first.
        ''' </summary>
        Public GlobFTParry(7) As String

        ' Update check
        Public GlobIsUpdate As Boolean
        Public GlobUpdateVersion, GlobUpdateDatum, GlobUpdateDLoad As String

        ' Database
        Public GlobDBVersion As String = Nothing
        ''' <summary>
        ''' The current version is kept as a String that starts as Nothing, while the target is an
        ''' Integer. Any comparison of the two has to convert one side.
        ''' </summary>
        Public GlobDBVersionNew As Integer = 5530
        Public GlobDBOleDBOK, GlobDBConnOK As Boolean

        ' Current server profile
        Public GlobSettingName, GlobServerName, GlobServerLobbyName, GlobServerTCP, GlobServerUDP, GlobServerExeName, GlobLastEListe, GlobBoPListe As String
        ''' <summary>
        ''' Stored together with the name fields above by Status_ServerRunAdd, so it must belong to
        ''' the same server when that is called.
        ''' </summary>
        Public GlobServerPId As Integer
        Public GlobLastEListeAktiv, GlobLastBoPListeAktiv As Boolean

        ' Server autostart
        Public GlobServAutostart, GlobServAutostartKeepAlive, GlobAutoStLastEListeAktiv, GlobAutoStLastBoPListeAktiv As Boolean
        Public GlobAutoServerStartSuccess1, GlobAutoServerStartSuccess2, GlobServerAutostartIsRunning, GlobServerAllStoppsIsRunning As Boolean
        Public GlobAutoStServerPId, GlobAutoStartServerCount As Integer
        ''' <summary>
        ''' Autostart counterparts of the current-server fields; Status_ServerRunAddAutostart reads
        ''' these instead of the ones above.
        ''' </summary>
        Public GlobAutoStServerName, GlobAutoStServerLobbyName, GlobAutoStServerTCP, GlobAutoStServerUDP, GlobAutoStServerExeName, GlobAutoStLastEListe, GlobAutoStBoPListe As String

        ' Running servers, status and the scheduled stop
        Public GlobChangeServerAdd, GlobChangeServerStatus, GlobChangeServerRunning As Boolean
        ''' <summary>
        ''' GlobServerGesamtStartet is reset to the row count of Tab_RunServer after every add,
        ''' delete and status check in Module_AccServerMain.
        ''' </summary>
        Public GlobServerGesamtStartet, GlobServerGesamtUsers As Integer
        ''' <summary>
        ''' Year, month and day start non-zero and together form a valid calendar date, unlike the
        ''' Integer fields on the next line, which stay 0.
        ''' </summary>
        Public GlobStopptimeJahr As Integer = 2023
        Public GlobStopptimeMonat As Integer = 1
        Public GlobStopptimeTag As Integer = 1
        Public GlobStopptimeHour, GlobStopptimeMinute, GlobStopptimeStatus, GlobStopptimeWochentag, GlobStopptimeAktivArt As Integer

        ' UI flags
        Public GlobTxtChanged, GlobTxtFail, GlobEinstChanged, GlobOptionChange, GlobEventChange, GlobEntrylistEdit, GlobCarLiveryChange As Boolean
        Public GlobCtrlCheck, GlobFtpUploadMain, GlobFtpDownloadMain As Boolean
        Public GlobCheckBoxCount As Integer
    End Module
End Namespace
