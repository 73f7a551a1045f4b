' Stand-in for the Open-Meteo forecast web service that Form_Server's weather group calls (cWettercall).
' Answers GET /v1/forecast?latitude=..&longitude=..[&hourly=a,b,..][&forecast_days=n][&timezone=auto]
' with hourly values worked out from the position and the hour (no stored data), times as unix seconds.
' Start: mono WeatherServer.exe [port]   (listens on http://127.0.0.1:port/, default 8765)
Imports System.Globalization
Imports System.Net
Imports System.Text

Public Module WeatherServer

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8765)
        Start(port)
        Console.WriteLine("WeatherServer listening on http://127.0.0.1:" & port & "/v1/forecast")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts listening on 127.0.0.1:port and answers on a background thread.</summary>
    Public Function Start(port As Integer) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim t As New Threading.Thread(Sub() Serve(listener)) With {.IsBackground = True}
        t.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener)
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch
                Exit While
            End Try
            Dim q = ctx.Request.QueryString
            Dim status As Integer = 200
            Dim body As String
            Try
                If Not ctx.Request.Url.AbsolutePath.TrimEnd("/"c).EndsWith("/v1/forecast") Then
                    status = 404
                    body = "{""error"":true,""reason"":""Not found""}"
                Else
                    body = Forecast(Double.Parse(q("latitude"), CultureInfo.InvariantCulture), Double.Parse(q("longitude"), CultureInfo.InvariantCulture),
                                    q("hourly"), CInt(If(q("forecast_days"), "7")), q("timezone") = "auto")
                End If
            Catch ex As Exception
                status = 400
                body = "{""error"":true,""reason"":""" & ex.Message.Replace("""", "'") & """}"
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(body)
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json; charset=utf-8"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End While
    End Sub

    ''' <summary>Hourly forecast from 00:00 of today (local time of the position with timezone=auto, else UTC).</summary>
    Public Function Forecast(lat As Double, lon As Double, hourly As String, days As Integer, autoZone As Boolean) As String
        ' The offset is longitude/15 rounded to whole hours (longitude 13.4 gives 3600 s), with no
        ' daylight saving; the real service uses the place's actual time zone and names it.
        Dim offset As Integer = If(autoZone, CInt(Math.Round(lon / 15)) * 3600, 0)
        Dim startUnix As Long = CLng((DateTime.UtcNow.AddSeconds(offset).Date - New DateTime(1970, 1, 1)).TotalSeconds) - offset
        Dim phase As Double = (lat + lon) / 10
        Dim v As New Dictionary(Of String, List(Of Double))
        For Each name In {"time", "temperature_2m", "relative_humidity_2m", "surface_pressure", "cloud_cover", "precipitation_probability", "precipitation", "rain", "showers", "weather_code"}
            v(name) = New List(Of Double)
        Next
        For h As Integer = 0 To days * 24 - 1
            Dim temp As Double = Math.Round(26 - 0.3 * Math.Abs(lat) + 6 * Math.Sin(2 * Math.PI * ((h Mod 24) - 9) / 24) + 2 * Math.Sin(h / 24 + phase), 1)
            Dim cloud As Double = Math.Round(Math.Min(100, Math.Max(0, 50 + 55 * Math.Sin(h / 7 + phase))))
            Dim precip As Double = If(cloud > 80, Math.Round((cloud - 80) / 8, 1), 0)
            Dim showers As Double = Math.Round(precip * 0.3, 1)
            ' The real service sends ISO 8601 strings here unless timeformat=unixtime is
            ' requested.
            v("time").Add(startUnix + h * 3600L)
            v("temperature_2m").Add(temp)
            v("relative_humidity_2m").Add(Math.Round(Math.Min(100, Math.Max(20, 55 + cloud * 0.35 - (temp - 15)))))
            v("surface_pressure").Add(Math.Round(1013 - cloud * 0.2 - Math.Abs(lat) / 10, 1))
            v("cloud_cover").Add(cloud)
            v("precipitation_probability").Add(Math.Max(0, cloud - 30))
            v("precipitation").Add(precip)
            v("rain").Add(Math.Round(precip - showers, 1))
            v("showers").Add(showers)
            v("weather_code").Add(If(precip > 0, If(precip > 1, 63, 61), If(cloud > 85, 3, If(cloud > 50, 2, If(cloud > 20, 1, 0)))))
        Next
        ' With no hourly list every variable is sent, and unknown names are dropped below; the
        ' real service then sends no hourly block, or a 400 error for an unknown name.
        Dim names = If(String.IsNullOrEmpty(hourly), v.Keys.Where(Function(k) k <> "time").ToArray(), hourly.Split(","c))
        Dim sb As New StringBuilder()
        sb.Append("{""latitude"":").Append(N(lat)).Append(",""longitude"":").Append(N(lon))
        sb.Append(",""utc_offset_seconds"":").Append(offset).Append(",""timezone"":""").Append(If(autoZone, "auto", "GMT")).Append("""")
        sb.Append(",""hourly"":{""time"":[").Append(String.Join(",", v("time").Select(AddressOf N))).Append("]")
        For Each name In names.Where(Function(k) v.ContainsKey(k) AndAlso k <> "time")
            sb.Append(",""").Append(name).Append(""":[").Append(String.Join(",", v(name).Select(AddressOf N))).Append("]")
        Next
        Return sb.Append("}}").ToString()
    End Function

    Private Function N(d As Double) As String
        Return d.ToString(CultureInfo.InvariantCulture)
    End Function

End Module
