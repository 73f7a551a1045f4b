Imports Newtonsoft.Json.Linq

Namespace AccServerManagerVX
''' <summary>
''' Takes the downloaded weather JSON apart into the globals of Module_GlobVariaWetter.
''' </summary>
Module Module_WetterdatenDecode

    ''' <summary>Open-Meteo forecast: the "hourly" arrays (time as unix seconds).</summary>
    Public Sub DecodeJsonWetterForecastOMA(jWetter As JObject)
        Dim hourly As JToken = jWetter("hourly")
        _gowmTime = hourly("time").Select(Function(v) v.Value(Of Long)()).ToArray()
        _gowmTemp2m = HourlyValues(hourly, "temperature_2m")
        _gowmRelHumidity = HourlyValues(hourly, "relative_humidity_2m")
        _gowmPressure = HourlyValues(hourly, "surface_pressure")
        _gowmClouds = HourlyValues(hourly, "cloud_cover")
        _gowmRainProbability = HourlyValues(hourly, "precipitation_probability")
        _gowmPrecipitation = HourlyValues(hourly, "precipitation")
        _gowmRain = HourlyValues(hourly, "rain")
        _gowmShowers = HourlyValues(hourly, "showers")
        _gowmWMO = HourlyValues(hourly, "weather_code").Select(Function(v) CInt(v)).ToArray()
    End Sub

    ' A missing value (null) counts as 0
    Private Function HourlyValues(hourly As JToken, name As String) As Double()
        Return hourly(name).Select(Function(v) If(v.Type = JTokenType.Null, 0.0, v.Value(Of Double)())).ToArray()
    End Function

    ''' <summary>OpenWeather current weather: time, temperature, condition text.</summary>
    Public Sub DecodeJsonWetterCurrentOW(jWetter As JObject)
        _gDateTimeUnix = jWetter("dt").Value(Of Long)()
        _gtemp = jWetter("main")("temp").Value(Of Double)()
        _gCondition_Text = jWetter("weather")(0)("description").ToString()
    End Sub

    ''' <summary>OpenWeather forecast: the times of the "list" entries.</summary>
    Public Sub DecodeJsonWetterForecastOW(jWetter As JObject)
        _gForc_datetimeunix = jWetter("list").Select(Function(v) v("dt").Value(Of Long)()).ToArray()
    End Sub

End Module
End Namespace
