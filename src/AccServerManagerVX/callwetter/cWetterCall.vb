' Builds a weather API request for one track's coordinates, downloads the JSON response
' asynchronously, and keeps both the response headers and the body as JObjects. Callers set the
' track index, APIChoice, the endpoint URLs, the extra query text and, for non-private use, the
' key, then call wetterCall. wetterCall runs setCall to fill the coordinate fields, formats
' cl_ApiUrl and starts wetterDownload, which awaits GetWeatherDataAsync and reports failures in a
' message box. Because wetterDownload is an Async Sub, wetterCall returns before the data arrives;
' results reach callers through evDownloadCompleted or WeatherJobj.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http

Namespace AccServerManagerVX.callwetter
Public Class cWettercall
    Private cl_oWeatherHeaders As JObject
    Private cl_oWeatherData As JObject

    Private cl_header As String = ""
    Private cl_ApiUrl As String = ""
    ''' <summary>
    ''' With the default True, the request goes to the forecast URL without a key.
    ''' </summary>
    Private cl_ApiPrivat As Boolean = True
    Private cl_ApiKey As String = ""
    Private cl_City As String = ""
    Private cl_TLat As String = ""
    Private cl_TLon As String = ""
    Private cl_TrackID As Integer

    Private cl_APIChoice As String = ""
    Private cl_MeldungOW As String = "" 'Meldung Openweather Notstopfen


    Private cl_WApiUrlVariabeln As String = ""

    Private cl_OWApiUrlCurrent As String = "" 'OpenWeather Current Weather
    Private cl_OWApiUrlForecast As String = "" 'OpenWeather Forecast Weather


    Private cl_OMApiUrlForecast As String = ""  'Open-Meteo Forecast Weather
    Private cl_OMApiUrlCommercial As String = "" 'Open-Meteo Commersial Cal

    Private cl_WeatherPathOWC As String = ""
    Private cl_WeatherPathOWf As String = ""

    Private cl_WeatherPathOMA As String = ""

    Private cl_headerFilePath As String = ""

    Private cl_TrackList As New List(Of ClTracks)

    Private cl_callstatus As String

    ''' <summary>
    ''' Raised only after a 2xx response whose body parsed as a JSON object; an exception thrown by
    ''' a handler is caught in GetWeatherDataAsync and turns the result into a failure.
    ''' </summary>
    Public Event evDownloadCompleted(jWetter As Newtonsoft.Json.Linq.JObject)

    ''' <summary>
    ''' setCall uses this value as the index into WaccTracks.
    ''' </summary>
    Public Property AccTrackID As Integer
        Get
            Return cl_TrackID
        End Get

        Set(ByVal Value As Integer)
            cl_TrackID = Value

        End Set

    End Property

    Public Property APIChoice As String
        Get
            Return cl_APIChoice
        End Get

        Set(ByVal Value As String)
            cl_APIChoice = Value
        End Set

    End Property

    Public Property MeldungOW As String
        Get
            Return cl_MeldungOW
        End Get

        Set(ByVal Value As String)
            cl_MeldungOW = Value
        End Set

    End Property

    ''' <summary>
    ''' The setter replaces the list reference rather than copying the items.
    ''' </summary>
    Public Property accTrackList As List(Of ClTracks)
        Get
            Return cl_TrackList
        End Get

        Set(ByVal Value As List(Of ClTracks))
            cl_TrackList = Value

        End Set

    End Property

    ''' <summary>
    ''' Inserted verbatim after "&amp;" in the URL, so it must already be query-formatted, without a
    ''' leading "&amp;".
    ''' </summary>
    Public Property WApiUrlVariabeln As String
        Get
            Return cl_WApiUrlVariabeln
        End Get

        Set(ByVal Value As String)
            cl_WApiUrlVariabeln = Value

        End Set

    End Property

    Public Property WApiKey As String
        Get
            Return cl_ApiKey
        End Get

        Set(ByVal Value As String)
            cl_ApiKey = Value

        End Set

    End Property

    Public Property WApiPrivat As Boolean
        Get
            Return cl_ApiPrivat
        End Get

        Set(ByVal Value As Boolean)
            cl_ApiPrivat = Value

        End Set

    End Property

    Public Property WeatherPathOWC As String
        Get
            Return cl_WeatherPathOWC
        End Get

        Set(ByVal Value As String)
            cl_WeatherPathOWC = Value

        End Set

    End Property

    Public Property WeatherPathOWf As String
        Get
            Return cl_WeatherPathOWf
        End Get

        Set(ByVal Value As String)
            cl_WeatherPathOWf = Value

        End Set

    End Property

    Public Property WeatherPathOMA As String
        Get
            Return cl_WeatherPathOMA
        End Get

        Set(ByVal Value As String)
            cl_WeatherPathOMA = Value

        End Set

    End Property

    Public Property HeaderFilePath As String
        Get
            Return cl_headerFilePath
        End Get

        Set(ByVal Value As String)
            cl_headerFilePath = Value

        End Set

    End Property

    Public Property OWApiUrlCurrent As String
        Get
            Return cl_OWApiUrlCurrent
        End Get

        Set(ByVal Value As String)
            cl_OWApiUrlCurrent = Value

        End Set

    End Property

    Public Property OWApiUrlForecast As String
        Get
            Return cl_OWApiUrlForecast
        End Get

        Set(ByVal Value As String)
            cl_OWApiUrlForecast = Value
        End Set

    End Property

    Public Property OMApiUrlForecast As String
        Get
            Return cl_OMApiUrlForecast
        End Get

        Set(ByVal Value As String)
            cl_OMApiUrlForecast = Value
        End Set

    End Property

    Public Property OMApiUrlCommersial As String
        Get
            Return cl_OMApiUrlCommercial
        End Get

        Set(ByVal Value As String)
            cl_OMApiUrlCommercial = Value
        End Set

    End Property

    Public Property WeatherJobj As JObject
        Get
            Return cl_oWeatherData
        End Get
        Set(ByVal Value As JObject)
            cl_oWeatherData = Value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt on every download from the response headers, including after non-2xx responses.
    ''' </summary>
    Public Property HeaderJob As JObject
        Get
            Return cl_oWeatherHeaders
        End Get
        Set(ByVal Value As JObject)
            cl_oWeatherHeaders = Value
        End Set
    End Property


    Sub wetterCall()
        setCall()

        ' Any other APIChoice value ends the call after setCall without sending a request.
        If cl_APIChoice = "OMA" Then
            If cl_ApiPrivat = True Then 'privat
                ' Example: base B, latitude 47.5, longitude 8.25 and variables "hourly=x" give
                ' "B?latitude=47.5&longitude=8.25&hourly=x".
                cl_ApiUrl = String.Format("{0}?latitude={1}&longitude={2}&{3}", cl_OMApiUrlForecast, cl_TLat, cl_TLon, cl_WApiUrlVariabeln)


            Else  'Commersial
                ' Same layout as the private URL, with the key added last as the apikey parameter.
                cl_ApiUrl = String.Format("{0}?latitude={1}&longitude={2}&{3}&apikey={4}", cl_OMApiUrlCommercial, cl_TLat, cl_TLon, cl_WApiUrlVariabeln, cl_ApiKey)
            End If

            Console.WriteLine("ApiURL: " & ApiUrlForLog())

            ' Not awaited: this method returns while the download is still running.
            wetterDownload()
            Exit Sub

        End If

        If cl_APIChoice = "OW" Then

        End If

    End Sub
    Private Sub setCall()
        cl_City = WaccTracks(cl_TrackID).Track
        ' InvariantCulture keeps the decimal point, so 47.5 stays "47.5" and is not written as
        ' "47,5" under a German culture, which would break the query.
        cl_TLat = WaccTracks(cl_TrackID).TLat.ToString(Globalization.CultureInfo.InvariantCulture)
        cl_TLon = WaccTracks(cl_TrackID).TLon.ToString(Globalization.CultureInfo.InvariantCulture)

    End Sub

    Private Function ApiUrlForLog() As String
        ' String.Replace throws on an empty search string, so an empty key returns the URL
        ' unchanged.
        If String.IsNullOrEmpty(cl_ApiKey) OrElse String.IsNullOrEmpty(cl_ApiUrl) Then
            Return cl_ApiUrl
        End If
        ' Every occurrence of the key is masked, e.g. "...&apikey=abc" becomes "...&apikey=***".
        Return cl_ApiUrl.Replace(cl_ApiKey, "***")
    End Function

    ''' <summary>
    ''' As an Async Sub nothing can await it, so any exception has to be caught here and shown, or
    ''' it would escape unobserved.
    ''' </summary>
    Private Async Sub wetterDownload()
        Try

            'ApiÜbergabe testen
            Dim result As UrlRequestResult = Await GetWeatherDataAsync()

            If result.IsSuccess Then
                'Try treffer
                Console.WriteLine($"Statuscode: {result.StatusCode}")
            Else
                'Catch Treffer
                Console.WriteLine($"Fehler: {result.ErrorMessage}")
                MessageBox.Show($"Fehler beim Herunterladen der Wetterdaten: {result.ErrorMessage}")
            End If

        Catch ex As Exception
            MessageBox.Show($"Fehler beim Herunterladen der Wetterdaten: {ex.Message}")
        End Try

    End Sub

    Private Async Function GetWeatherDataAsync() As Task(Of UrlRequestResult)
        Dim Result As New UrlRequestResult

        If String.IsNullOrEmpty(cl_ApiUrl) Then
            Result.IsSuccess = False
            Result.CalLStatus = 3 'Api Link fehlt
            Return Result
        End If

        Console.WriteLine("ApiUrl: " & ApiUrlForLog())

        Try
            ' A new HttpClient is created and disposed for each request.
            Using client As New HttpClient()
                ' Senden der GET-Anfrage und Abrufen der Antwort als HttpResponseMessage
                Dim httpResponse As HttpResponseMessage = Await client.GetAsync(cl_ApiUrl)

                ' Verarbeite die Header
                Dim headerStringBuilder As New Text.StringBuilder
                headerStringBuilder.AppendLine("{")
                ' Only response headers are listed; content headers such as Content-Type are not
                ' in this collection. JsonConvert.ToString quotes and escapes each key and each
                ' value, and several values are joined with ", ".
                For Each header As KeyValuePair(Of String, IEnumerable(Of String)) In httpResponse.Headers
                    headerStringBuilder.AppendLine($"{JsonConvert.ToString(header.Key)}: {JsonConvert.ToString(String.Join(", ", header.Value))},")
                Next

                ' Entferne das letzte Komma und schließe die geschweifte Klammer
                Dim headerString As String = headerStringBuilder.ToString()
                ' The final header line ends with a comma followed only by a newline, so the last
                ' comma is always that trailing one; with no headers there is no comma and the
                ' result is an empty object.
                Dim lastCommaIndex As Integer = headerString.LastIndexOf(","c)
                If lastCommaIndex <> -1 Then
                    headerStringBuilder.Remove(lastCommaIndex, 1)
                End If
                headerStringBuilder.AppendLine("}")

                cl_header = headerStringBuilder.ToString()

                ' Headers are parsed before the status check, so HeaderJob is updated even when
                ' the request fails.
                cl_oWeatherHeaders = JsonConvert.DeserializeObject(Of JObject)(cl_header)


                ' Überprüfe den HTTP-Statuscode
                If httpResponse.IsSuccessStatusCode Then
                    ' Übernehme den Antworttext als String
                    Dim responseString As String = Await httpResponse.Content.ReadAsStringAsync()

                    ' Weitere Verarbeitung des JSON-Strings
                    cl_oWeatherData = JsonConvert.DeserializeObject(Of JObject)(responseString)

                    ' Rufe das Ereignis auf
                    RaiseEvent evDownloadCompleted(cl_oWeatherData)

                    ' Erfolg
                    Result.IsSuccess = True
                    ' For example 200 for OK.
                    Result.StatusCode = CInt(httpResponse.StatusCode)
                Else
                    ' Fehlerbehandlung bei Nicht-Erfolg
                    Result.IsSuccess = False
                    Result.StatusCode = CInt(httpResponse.StatusCode)
                    ' The enum formats by name, so a 404 gives "Fehler bei der Anfrage: NotFound".
                    Result.ErrorMessage = $"Fehler bei der Anfrage: {httpResponse.StatusCode}"
                End If
            End Using
        Catch ex As Exception
            ' Covers network errors, JSON parsing errors and handler exceptions; StatusCode stays
            ' 0 because it is set only after the event.
            Result.IsSuccess = False
            Result.ErrorMessage = $"Es ist ein Fehler aufgetreten: {ex.Message}"
        End Try
        Return Result
    End Function

End Class
End Namespace
