' Declares passive data-holder classes made only of auto-implemented public properties, with no
' methods, constructors or shared state, so any reading, writing or validation happens elsewhere.
' The classes form trees through typed properties and arrays. eingangsliste holds Entry objects
' that hold Driver objects, and accEvents holds Session objects. Both leaderboard and
' ACCLeaderboard reach drivers and lap timing through a session result. Several shapes exist twice
' with only some member types changed, so an instance of one cannot be passed where its twin is
' expected. Properties that are never assigned keep .NET defaults: 0 for numbers, False for
' Boolean, and Nothing for strings, arrays and objects.
Namespace AccServerManagerVX
''' <summary>
''' Types declared inside a standard module are promoted to the enclosing namespace, so other code
''' can name them as AccServerManagerVX.accConf without the module name. The module itself adds no
''' members of its own.
''' </summary>
Module Module_JSONKlassen

    ''' <summary>
    ''' Numeric settings are Integer, so values above 2,147,483,647 cannot be stored. Switches such
    ''' as lanDiscovery and registerToLobby are also Integers and hold numbers like 0 or 1 rather
    ''' than True or False, which matters to any mapper that checks types.
    ''' </summary>
    Public Class accConf

        Public Property udpPort As Integer
        Public Property tcpPort As Integer
        Public Property maxConnections As Integer
        Public Property lanDiscovery As Integer
        Public Property registerToLobby As Integer
        Public Property configVersion As Integer
        ''' <summary>
        ''' Held as plain text with no parsing or format check in this class; it stays Nothing when
        ''' never set.
        ''' </summary>
        Public Property publicIP As String

    End Class

    ''' <summary>
    ''' The lock and dump switches are Integers, as in accConf, unlike the Boolean switches in
    ''' eventrules. Password values are plain String properties stored exactly as assigned.
    ''' </summary>
    Public Class accSet

        Public Property serverName As String
        Public Property adminPassword As String
        Public Property carGroup As String
        Public Property trackMedalsRequirement As Integer
        Public Property safetyRatingRequirement As Integer
        Public Property racecraftRatingRequirement As Integer
        Public Property isRaceLocked As Integer
        Public Property isPrepPhaseLocked As Integer
        Public Property password As String
        Public Property maxCarSlots As Integer
        Public Property spectatorPassword As String
        Public Property randomizeTrackWhenEmpty As Integer
        Public Property shortFormationLap As Integer
        Public Property dumpLeaderboards As Integer
        Public Property dumpEntryList As Integer
        Public Property allowAutoDQ As Integer
        Public Property formationLapType As Integer
        ''' <summary>
        ''' accConf and accEvents have a property with the same name, but each class carries its own
        ''' copy; nothing here ties the three values together.
        ''' </summary>
        Public Property configVersion As Integer
        Public Property ignorePrematureDisconnects As Integer
    End Class

    ''' <summary>
    ''' timeMultiplier is an Integer here, so a fractional value such as 2.5 cannot be held.
    ''' Sessiondouble has the same members except that this one is a Double.
    ''' </summary>
    Public Class Session
        Public Property hourOfDay As Integer
        Public Property dayOfWeekend As Integer
        Public Property timeMultiplier As Integer
        Public Property sessionType As String
        Public Property sessionDurationMinutes As Integer
    End Class

    ''' <summary>
    ''' sessions stays Nothing until it is assigned, so a loop over it must check for Nothing first.
    ''' An empty array and Nothing are different states.
    ''' </summary>
    Public Class accEvents

        Public Property track As String
        Public Property preRaceWaitingTimeSeconds As Integer
        Public Property sessionOverTimeSeconds As Integer
        Public Property ambientTemp As Integer
        ''' <summary>
        ''' cloudLevel and rain are Double while ambientTemp is Integer, so 0.3 fits here but a
        ''' temperature of 21.5 would not fit ambientTemp.
        ''' </summary>
        Public Property cloudLevel As Double
        Public Property rain As Double
        Public Property weatherRandomness As Integer
        Public Property postQualySeconds As Integer
        Public Property postRaceSeconds As Integer
        Public Property simracerWeatherConditions As Integer
        Public Property isFixedConditionQualification As Integer
        Public Property sessions As Session()
        Public Property metaData As String
        Public Property configVersion As Integer
    End Class

    ''' <summary>
    ''' Copy of Session with timeMultiplier widened to Double, so 2.5 stays 2.5 instead of needing
    ''' rounding to 2 or 3 before it can be stored.
    ''' </summary>
    Public Class Sessiondouble
        Public Property hourOfDay As Integer
        Public Property dayOfWeekend As Integer
        Public Property timeMultiplier As Double
        Public Property sessionType As String
        Public Property sessionDurationMinutes As Integer
    End Class

    ''' <summary>
    ''' Identical to accEvents except that sessions holds Sessiondouble items. An accEvents instance
    ''' cannot be assigned to this type, so values must be copied member by member to move between
    ''' the two.
    ''' </summary>
    Public Class accEventsdouble

        Public Property track As String
        Public Property preRaceWaitingTimeSeconds As Integer
        Public Property sessionOverTimeSeconds As Integer
        Public Property ambientTemp As Integer
        Public Property cloudLevel As Double
        Public Property rain As Double
        Public Property weatherRandomness As Integer
        Public Property postQualySeconds As Integer
        Public Property postRaceSeconds As Integer
        Public Property simracerWeatherConditions As Integer
        Public Property isFixedConditionQualification As Integer
        Public Property sessions As Sessiondouble()
        Public Property metaData As String
        Public Property configVersion As Integer
    End Class


    ''' <summary>
    ''' playerID is spelled with a capital D here but playerId in CurrentDriver and LBDriver. VB
    ''' treats the two names as equal, but a case-sensitive name-based mapper would see different
    ''' keys.
    ''' </summary>
    Public Class Driver
        Public Property playerID As String
        Public Property firstName As String
        Public Property lastName As String
        Public Property shortName As String
        Public Property driverCategory As Integer
        Public Property cupCategory As Integer
        Public Property nationality As Integer
    End Class

    ''' <summary>
    ''' ballastKg and restrictor share names with BopEntry, but nothing in these classes links an
    ''' Entry to a BopEntry or keeps their values in step.
    ''' </summary>
    Public Class Entry
        Public Property drivers As Driver()
        Public Property raceNumber As Integer
        Public Property forcedCarModel As Integer
        Public Property overrideDriverInfo As Integer
        Public Property customCar As String
        Public Property overrideCarModelForCustomCar As Integer
        Public Property isServerAdmin As Integer
        Public Property defaultGridPosition As Integer
        Public Property ballastKg As Integer
        Public Property restrictor As Integer
        Public Property TeamName As String

    End Class

    ''' <summary>
    ''' Root that holds the Entry array plus list-level values. TeamName appears both here and on
    ''' each Entry, and the two are independent properties.
    ''' </summary>
    Public Class eingangsliste
        Public Property entries As Entry()
        Public Property forceEntryList As Integer
        Public Property TeamName As String
        Public Property Beschreibung As String

    End Class


    ''' <summary>
    ''' Used by the leaderboard tree. LBCar has the same members except that its drivers array is
    ''' typed LBDriver instead of Driver.
    ''' </summary>
    Public Class Car
        Public Property carId As Integer
        Public Property raceNumber As Integer
        Public Property carModel As Integer
        Public Property cupCategory As Integer
        Public Property teamName As String
        Public Property nationality As Integer
        Public Property carGuid As Integer
        Public Property teamGuid As Integer
        Public Property drivers As Driver()
    End Class

    Public Class CurrentDriver
        Public Property firstName As String
        Public Property lastName As String
        Public Property shortName As String
        Public Property playerId As String
    End Class

    ''' <summary>
    ''' All times and split arrays here are Long. By contrast, LBTiming uses Integer() for
    ''' lastSplits and Object() for bestSplits, and Lap.laptime is only an Integer.
    ''' </summary>
    Public Class Timing
        Public Property lastLap As Long
        Public Property lastSplits As Long()
        Public Property bestLap As Long
        Public Property bestSplits As Long()
        Public Property totalTime As Long
        Public Property lapCount As Integer
        Public Property lastSplitId As Long
    End Class

    ''' <summary>
    ''' driverTotalTimes is Object(), so each element must be checked and converted before any
    ''' arithmetic. LeaderBoardLine types the same property as Double().
    ''' </summary>
    Public Class LeaderBoardLines
        Public Property car As Car
        Public Property currentDriver As CurrentDriver
        Public Property currentDriverIndex As Integer
        Public Property timing As Timing
        Public Property missingMandatoryPitstop As Integer
        Public Property driverTotalTimes As Object()
    End Class

    ''' <summary>
    ''' bestlap is Integer while Timing.bestLap is Long, so copying a line's best lap into it is a
    ''' narrowing conversion that throws OverflowException above 2,147,483,647.
    ''' </summary>
    Public Class SessionResult
        Public Property bestlap As Integer
        Public Property bestSplits As Integer()
        Public Property isWetSession As Integer
        Public Property type As Integer
        Public Property leaderBoardLines As LeaderBoardLines()
    End Class

    Public Class Lap
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property laptime As Integer
        Public Property isValidForBest As Boolean
        Public Property splits As Integer()
    End Class

    ''' <summary>
    ''' Penalty and PostRacePenalty have identical members but are separate types, so a Penalty
    ''' cannot be placed in a PostRacePenalty array without copying it.
    ''' </summary>
    Public Class Penalty
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property reason As String
        Public Property penalty As String
        Public Property penaltyValue As Integer
        Public Property violationInLap As Integer
        Public Property clearedInLap As Integer
    End Class

    Public Class PostRacePenalty
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property reason As String
        Public Property penalty As String
        Public Property penaltyValue As Integer
        Public Property violationInLap As Integer
        Public Property clearedInLap As Integer
    End Class

    ''' <summary>
    ''' post_race_penalties keeps its underscore, so a name-matching mapper binds it to a key
    ''' spelled the same way. penalties and post_race_penalties are separate arrays, and either may
    ''' be Nothing.
    ''' </summary>
    Public Class leaderboard
        Public Property sessionType As String
        Public Property trackName As String
        Public Property sessionIndex As Integer
        Public Property raceWeekendIndex As Integer
        Public Property metaData As String
        Public Property serverName As String
        Public Property sessionResult As SessionResult
        Public Property laps As Lap()
        Public Property penalties As Penalty()
        Public Property post_race_penalties As PostRacePenalty()
    End Class

    ''' <summary>
    ''' Every visual setting is a plain Integer id with no range check in this class; only teamName,
    ''' displayName and competitorName are text.
    ''' </summary>
    Public Class customcarlivery
        Public Property raceNumber As Integer
        Public Property auxLightKey As Integer
        Public Property auxLightColor As Integer
        Public Property skinTemplateKey As Integer
        Public Property skinColor1Id As Integer
        Public Property skinColor2Id As Integer
        Public Property skinColor3Id As Integer
        Public Property sponsorId As Integer
        Public Property skinMaterialType1 As Integer
        Public Property skinMaterialType2 As Integer
        Public Property skinMaterialType3 As Integer
        Public Property rimColor1Id As Integer
        Public Property rimColor2Id As Integer
        Public Property rimMaterialType1 As Integer
        Public Property rimMaterialType2 As Integer
        Public Property teamName As String
        Public Property displayName As String
        Public Property competitorName As String
        Public Property carModelType As Integer
        Public Property cupCategory As Integer
        Public Property useEnduranceKit As Integer
    End Class


    ''' <summary>
    ''' The is* switches are Boolean, unlike the Integer switches in assistrules and accSet, so code
    ''' moving values between these classes must convert them, for example True to 1.
    ''' </summary>
    Public Class eventrules
        Public Property qualifyStandingType As Integer
        Public Property pitWindowLengthSec As Integer
        Public Property driverStintTimeSec As Integer
        Public Property mandatoryPitstopCount As Integer
        Public Property maxTotalDrivingTime As Integer
        Public Property maxDriversCount As Integer
        Public Property isRefuellingAllowedInRace As Boolean
        Public Property isRefuellingTimeFixed As Boolean
        Public Property isMandatoryPitstopRefuellingRequired As Boolean
        Public Property isMandatoryPitstopTyreChangeRequired As Boolean
        Public Property isMandatoryPitstopSwapDriverRequired As Boolean
        Public Property tyreSetCount As Integer
        Public Property isPitstopAllowedInPractice As Boolean
    End Class

    ''' <summary>
    ''' The disable* values are Integers, so any number can be stored in them, not only 0 and 1.
    ''' </summary>
    Public Class assistrules
        Public Property stabilityControlLevelMax As Integer
        Public Property disableAutosteer As Integer
        Public Property disableAutoLights As Integer
        Public Property disableAutoWiper As Integer
        Public Property disableAutoEngineStart As Integer
        Public Property disableAutoPitLimiter As Integer
        Public Property disableAutoGear As Integer
        Public Property disableAutoClutch As Integer
        Public Property disableIdealLine As Integer
    End Class


    ''' <summary>
    ''' Each entry pairs a track name with a carModel number. Nothing here prevents two entries with
    ''' the same pair inside boplisting.entries.
    ''' </summary>
    Public Class BopEntry
        Public Property track As String
        Public Property carModel As Integer
        Public Property ballastKg As Integer
        Public Property restrictor As Integer
    End Class

    Public Class boplisting
        Public Property entries As BopEntry()
    End Class

    ''' <summary>
    ''' Eight independent String slots, Set1 to Set8, with no methods. The class stores whatever is
    ''' assigned and applies no processing of its own.
    ''' </summary>
    Public Class KeyCrypt
        Public Property Set1 As String
        Public Property Set2 As String
        Public Property Set3 As String
        Public Property Set4 As String
        Public Property Set5 As String
        Public Property Set6 As String
        Public Property Set7 As String
        Public Property Set8 As String
    End Class


    Public Class LBDriver
        Public Property firstName As String
        Public Property lastName As String
        Public Property shortName As String
        Public Property playerId As String
    End Class

    Public Class LBCar
        Public Property carId As Integer
        Public Property raceNumber As Integer
        Public Property carModel As Integer
        Public Property cupCategory As Integer
        Public Property teamName As String
        Public Property nationality As Integer
        Public Property carGuid As Integer
        Public Property teamGuid As Integer
        Public Property drivers As LBDriver()
    End Class

    Public Class LBCurrentDriver
        Public Property firstName As String
        Public Property lastName As String
        Public Property shortName As String
        Public Property playerId As String
    End Class

    ''' <summary>
    ''' bestSplits is Object() while lastSplits is Integer(), so the two split arrays of one line
    ''' cannot be compared element by element until the Object items are converted.
    ''' </summary>
    Public Class LBTiming
        Public Property lastLap As Long
        Public Property lastSplits As Integer()
        Public Property bestLap As Long
        Public Property bestSplits As Object()
        Public Property totalTime As Long
        Public Property lapCount As Integer
        Public Property lastSplitId As Long
    End Class

    Public Class LeaderBoardLine
        Public Property car As LBCar
        Public Property currentDriver As LBCurrentDriver
        Public Property currentDriverIndex As Integer
        Public Property timing As LBTiming
        Public Property missingMandatoryPitstop As Integer
        Public Property driverTotalTimes As Double()
    End Class

    Public Class LBSessionResult
        Public Property bestlap As Integer
        Public Property bestSplits As Integer()
        Public Property isWetSession As Integer
        Public Property type As Integer
        Public Property leaderBoardLines As LeaderBoardLine()
    End Class

    Public Class LBLap
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property laptime As Integer
        Public Property isValidForBest As Boolean
        Public Property splits As Integer()
    End Class

    Public Class LBPenalty
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property reason As String
        Public Property penalty As String
        Public Property penaltyValue As Integer
        Public Property violationInLap As Integer
        Public Property clearedInLap As Integer
    End Class

    Public Class LBPostRacePenalty
        Public Property carId As Integer
        Public Property driverIndex As Integer
        Public Property reason As String
        Public Property penalty As String
        Public Property penaltyValue As Integer
        Public Property violationInLap As Integer
        Public Property clearedInLap As Integer
    End Class

    ''' <summary>
    ''' Uses the same member names as leaderboard, but every nested type is the LB variant. The two
    ''' trees differ in split types and in driverTotalTimes, so pick the class whose types match the
    ''' data being handled.
    ''' </summary>
    Public Class ACCLeaderboard
        Public Property sessionType As String
        Public Property trackName As String
        Public Property sessionIndex As Integer
        Public Property raceWeekendIndex As Integer
        Public Property metaData As String
        Public Property serverName As String
        Public Property sessionResult As LBSessionResult
        Public Property laps As LBLap()
        Public Property penalties As LBPenalty()
        Public Property post_race_penalties As LBPostRacePenalty()
    End Class

    ' Class für VersionCheck
    Public Class vupdatebl
        ''' <summary>
        ''' This string array stays Nothing until it is assigned, and an empty array is a separate
        ''' state from Nothing.
        ''' </summary>
        Public Property vupdate As String()
    End Class

End Module
End Namespace
