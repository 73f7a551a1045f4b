Namespace AccServerManagerVX
''' <summary>
''' Globals of the live weather (Form_Server weather group, cWettercall, Module_WeatherMain): service addresses,
''' file paths, the chosen day/hour/race length, the hourly forecast arrays and the values worked out for the event.
''' </summary>
Module Module_GlobVariaWetter

    ' Service addresses; accmanager.ini [OWAPI] UrlForecast / UrlCommercial point them elsewhere (e.g. a local server)
    Public ReadOnly Property _gOMApiUrlForecast As String
        Get
            Return INI_ReadValueFromFile("OWAPI", "UrlForecast", "https://api.open-meteo.com/v1/forecast", GlobPfad & "\accmanager.ini")
        End Get
    End Property
    Public ReadOnly Property _gOMAPIComercialURL As String
        Get
            Return INI_ReadValueFromFile("OWAPI", "UrlCommercial", "https://customer-api.open-meteo.com/v1/forecast", GlobPfad & "\accmanager.ini")
        End Get
    End Property
    Public _gOWApiUrlCurrent As String = ""
    Public _gOWApiUrlForecast As String = ""
    ' Query fragment after latitude/longitude: the hourly values read by DecodeJsonWetterForecastOMA, 9 days (216 hours)
    Public _gOWApiUrlVariabeln As String = "hourly=temperature_2m,relative_humidity_2m,surface_pressure,cloud_cover,precipitation_probability,precipitation,rain,showers,weather_code&timeformat=unixtime&timezone=auto&forecast_days=9"

    ' Files
    Public _gWeatherPathOMA As String = ""
    Public ReadOnly Property _gWeatherPathOWC As String
        Get
            Return GlobPfad & "\WetterDaten\weatherdata_OW_current.json"
        End Get
    End Property
    Public ReadOnly Property _gWeatherPathOWf As String
        Get
            Return GlobPfad & "\WetterDaten\weatherdata_OW_forecast.json"
        End Get
    End Property
    Public ReadOnly Property _gheaderFilePath As String
        Get
            Return GlobPfad & "\WetterDaten\weatherdata_header.json"
        End Get
    End Property

    ' State: service ("OMA"/"OW"), OpenWeather message kind ("C"/"F"), track, day/hour index, race length in hours
    Public _gWeatherApiChoice As String = "OMA"
    Public _gMeldung As String = ""
    Public _gTrackWeatherID As Integer
    Public _gTrackWeatherName As String = ""
    Public _gDAyIndex, _gHourIndex, _gRaceTime As Integer

    ' Worked out for the event: mean temperature, rain and cloud level, variation, weather class
    Public _gAccMidTempEnv, _gRainAcc, _gCloudACC, _gWRainWahr, _gRainAllMittel As Double
    Public _gWVariation, _gWetterKlasse As Integer

    ' OpenWeather current / forecast
    Public _gtemp As Double
    Public _gCondition_Text As String = ""
    Public _gDateTimeUnix As Long
    Public _gForc_datetimeunix() As Long

    ' Hourly forecast from hour 0 of the current day, 24 rows a day
    Public _gowmTime() As Long
    Public _gowmTemp2m(), _gowmRelHumidity(), _gowmPressure(), _gowmClouds(), _gowmRainProbability() As Double
    Public _gowmPrecipitation(), _gowmRain(), _gowmShowers() As Double
    Public _gowmWMO() As Integer

    ' Tracks in the order of ACCTracks Saisson 0 (comb_track), with their position
    Public WaccTracks As List(Of callwetter.ClTracks) = New List(Of callwetter.ClTracks) From {
        WTrack("Monza", 45.6156, 9.2811), WTrack("Zolder", 50.9906, 5.2564), WTrack("Brands Hatch", 51.3569, 0.2631),
        WTrack("Silverstone", 52.0786, -1.0169), WTrack("Paul Ricard", 43.2506, 5.7917), WTrack("Misano", 43.9614, 12.6839),
        WTrack("Spa", 50.4372, 5.9714), WTrack("Nürburgring", 50.3356, 6.9475), WTrack("Barcelona", 41.57, 2.2611),
        WTrack("Hungaroring", 47.5789, 19.2486), WTrack("Zandvoort", 52.3888, 4.5409), WTrack("Kyalami", -25.9972, 28.0683),
        WTrack("Mount Panorama", -33.448, 149.558), WTrack("Suzuka", 34.8431, 136.5411), WTrack("Laguna Seca", 36.5842, -121.7533),
        WTrack("Imola", 44.3439, 11.7167), WTrack("Oulton Park", 53.1797, -2.6131), WTrack("Donington Park", 52.8306, -1.375),
        WTrack("Snetterton", 52.4636, 0.9456), WTrack("COTA", 30.1328, -97.6411), WTrack("Indianapolis", 39.795, -86.2347),
        WTrack("Watkins Glen", 42.3369, -76.9272), WTrack("Valencia", 39.4856, -0.6281)}

    ' WMO weather codes of the hourly weather_code
    Public lWOMCodes As List(Of WOMCode) = New List(Of WOMCode) From {
        New WOMCode(0, "Klarer Himmel"), New WOMCode(1, "Überwiegend klar"), New WOMCode(2, "Teilweise bewölkt"), New WOMCode(3, "Bedeckt"),
        New WOMCode(45, "Nebel"), New WOMCode(48, "Nebel mit Reif"), New WOMCode(51, "Leichter Nieselregen"), New WOMCode(53, "Nieselregen"),
        New WOMCode(55, "Starker Nieselregen"), New WOMCode(56, "Leichter gefrierender Nieselregen"), New WOMCode(57, "Gefrierender Nieselregen"),
        New WOMCode(61, "Leichter Regen"), New WOMCode(63, "Regen"), New WOMCode(65, "Starker Regen"), New WOMCode(66, "Leichter gefrierender Regen"),
        New WOMCode(67, "Gefrierender Regen"), New WOMCode(71, "Leichter Schneefall"), New WOMCode(73, "Schneefall"), New WOMCode(75, "Starker Schneefall"),
        New WOMCode(77, "Schneegriesel"), New WOMCode(80, "Leichte Regenschauer"), New WOMCode(81, "Regenschauer"), New WOMCode(82, "Heftige Regenschauer"),
        New WOMCode(85, "Leichte Schneeschauer"), New WOMCode(86, "Schneeschauer"), New WOMCode(95, "Gewitter"),
        New WOMCode(96, "Gewitter mit leichtem Hagel"), New WOMCode(99, "Gewitter mit Hagel")}

    Private Function WTrack(name As String, lat As Double, lon As Double) As callwetter.ClTracks
        Return New callwetter.ClTracks With {.Track = name, .TLat = lat, .TLon = lon}
    End Function

End Module

''' <summary>One WMO weather code and its text.</summary>
Public Class WOMCode
    Public Property Code As Integer
    Public Property Description As String
    Public Sub New(c As Integer, d As String)
        Code = c
        Description = d
    End Sub
End Class
End Namespace
