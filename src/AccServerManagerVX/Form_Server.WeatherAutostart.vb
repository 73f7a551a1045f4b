' Shows weather data read from saved JSON files, loads a track picture from a Base64 XML store,
' fills the autostart server list and starts the selected servers on a background worker.
' LoadWeahterData picks the file from the API choice (_gWeatherApiChoice) and the report type
' (_gMeldung), checks that the file exists, and then passes the parsed JObject to a view routine.
' Each view routine decodes the JSON into shared module globals and then copies those values into
' labels. A change of track in comb_track triggers WeatherModulRefresh. The multi-start worker
' sets GlobServerAutostartIsRunning before looping over the selected entries of ListBox1 and
' resets it afterwards.
Imports System.Net.Http
Imports FluentFTP
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
Imports AccServerManagerVX.Module_Weather
Imports AccServerManagerVX.Module_GlobVariaWetter
Imports AccServerManagerVX.Module_WeatherOMA
Imports AccServerManagerVX.Module_WeatherJson
Imports AccServerManagerVX.Module_WetterdatenDecode
Imports AccServerManagerVX.Module_Wetterdaten
Imports AccServerManagerVX.Module_WeatherMain
Imports AccServerManagerVX.Module_GlobVariaWetterApp
Imports AccServerManagerVX.Module_Datei
Imports AccServerManagerVX.Module_Base64
Imports System.Xml
Imports System.Xml.Linq
Imports AccServerManagerVX.Module_AutostartServer
Imports System.Data
Imports AccServerManagerVX.Module_GlobSubs
Imports AccServerManagerVX.Module_GlobFarbWahlDialog
Imports AccServerManagerVX.Module_AccServerMain
Imports System.Threading
Imports AccServerManagerVX.Module_PlayerJoinLeave
Imports System.Globalization.DateTimeFormatInfo
Imports AccServerManagerVX.Module_DiscordAPI
Imports AccServerManagerVX.Module_GlobVariaServer

Namespace AccServerManagerVX
Partial Public Class Form_Server
    Inherits System.Windows.Forms.Form

#Region "Wetterdaten ermitteln"

    'Neue Decodierung für OpenWeather API

    Private Sub ViewWeatherOWCurrent(jWetter As JObject)
        Dim _dateTimeLocal As Date
        ' The decode must run first, because _gDateTimeUnix, _gtemp and _gCondition_Text, which
        ' are read below, are globals it fills.
        DecodeJsonWetterCurrentOW(jWetter)

        _dateTimeLocal = UnixTimeStampToDateTime(_gDateTimeUnix)

        ' The Date is put into Text through Visual Basic's implicit conversion to string.
        txtDateTime.Text = _dateTimeLocal   'Aktualisierungszeitpunkt OpenWeather
        viewTemp.Text = $"{_gtemp} °C"      'Temperatur
        viewWolken.Text = _gCondition_Text  'Wolken


        ' These lines only write the date parts to the console and change no state.
        Console.WriteLine("--- Test Decode Current ---")
        Console.WriteLine("Jahr: " & _dateTimeLocal.Year)
        Console.WriteLine("Monat: " & _dateTimeLocal.Month)
        Console.WriteLine("Tag: " & _dateTimeLocal.Day)
        Console.WriteLine("Stunde: " & _dateTimeLocal.Hour)
        Console.WriteLine("Minute: " & _dateTimeLocal.Minute)
        Console.WriteLine("Sekunde: " & _dateTimeLocal.Second)
        Console.WriteLine("Wochentag: " & _dateTimeLocal.DayOfWeek)


    End Sub

    Private Sub ViewWeatherOWForecast(jWetter As JObject)
        DecodeJsonWetterForecastOW(jWetter)
        ''oder -mehrere- Zeitpunkte des Forecast übersetzen
        ''ich werde aktuell noch nicht gebraucht, die komplette Datei wird geparst Datum + Uhrzeit DD.MM.YYYY HH:MM
        Dim _datetimeZeitpunkt As Date
        ' Reads the entry at index 1 of the forecast timestamps filled by the decode above; the
        ' result only goes to the console.
        _datetimeZeitpunkt = UnixTimeStampToDateTime(CLng(_gForc_datetimeunix(1)))

        Console.WriteLine("--- Test Decode Forecast ---")
        Console.WriteLine("Jahr: " & _datetimeZeitpunkt.Year)
        Console.WriteLine("Monat: " & _datetimeZeitpunkt.Month)
        Console.WriteLine("Tag: " & _datetimeZeitpunkt.Day)
        Console.WriteLine("Stunde: " & _datetimeZeitpunkt.Hour)
        Console.WriteLine("Minute: " & _datetimeZeitpunkt.Minute)
        Console.WriteLine("Sekunde: " & _datetimeZeitpunkt.Second)
        Console.WriteLine("Wochentag: " & _datetimeZeitpunkt.DayOfWeek)

    End Sub

    'Alle View Label resetten
    Private Sub wetterReset()
        'Alle ViewLabels des Wetter loeschen
        txtDateTime.Text = "-"      'Local Date Time
        ' Every weather and ACC label is set to the "-" placeholder, so no value from an earlier
        ' load stays visible.
        viewTemp.Text = "-"
        lviewHumity.Text = "-"
        viewPressure.Text = "-"
        viewWolken.Text = "-"
        viewRainProbability.Text = "-"
        viewNiederGesamt.Text = "-"
        viewRain.Text = "-"
        viewShower.Text = "-"
        vaccTemp.Text = "-"
        vaccRain.Text = "-"
        vaccClouds.Text = "-"
        vaccKlasse.Text = "-"
        vaccVariation.Text = "-"

    End Sub


    Public Sub LoadWeahterData()

        Dim jWetter As JObject

        ' The path is chosen as follows: "OW" with "F" gives the forecast file, "OW" with any
        ' other report type gives the current file, and any other API choice gives the Open Meteo
        ' file. With "OW" and a report type other than "C" or "F", only the current file's
        ' existence is checked and nothing is shown.
        Dim _checkPath As String = If(_gWeatherApiChoice = "OW", If(_gMeldung = "F", _gWeatherPathOWf, _gWeatherPathOWC), _gWeatherPathOMA)
        If FileAction(_checkPath, "exist") = False Then
            'Meldung, Daten noch nicht vorhanden
            MessageBox.Show(My.Resources.Resources_Lang.noweatherdata, "AccServerManager")
        Else

            If _gWeatherApiChoice = "OMA" Then      ' Open Meteo
                jWetter = LoadJsonFileToObj(_gWeatherPathOMA)
                ViewWeatherOMACurrent(jWetter)      ' Wetterdaten aufzeigen
            End If

            If _gWeatherApiChoice = "OW" Then       ' Open Weather
                If _gMeldung = "C" Then
                    jWetter = LoadJsonFileToObj(_gWeatherPathOWC)
                    ViewWeatherOWCurrent(jWetter)
                ElseIf _gMeldung = "F" Then
                    jWetter = LoadJsonFileToObj(_gWeatherPathOWf)
                    ViewWeatherOWForecast(jWetter)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any change of track refreshes the weather module.
    ''' </summary>
    Private Sub comb_track_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comb_track.SelectedIndexChanged
        WeatherModulRefresh()

    End Sub

#End Region

#Region "TrackImage"
    ''' <summary>
    ''' Trackimage (Base64) aus TBImage.xml laden
    ''' </summary>
    Private Sub TrackImageLoad(TrackName As String)
        Try
            ' TBImage.xml is expected directly under the application path.
            Dim _pfadImFile As String = GlobAppPfad & "\TBImage.xml"

            If FileAction(_pfadImFile, "exist") Then
                Dim xmlDoc As XDocument = XDocument.Load(_pfadImFile)
                ' Rows and their fields are matched by name within the DataSet's XML namespace.
                ' The query is deferred, so it runs inside the loop below. A missing ImageName or
                ' B64Code element makes .Value throw there, and the Catch handles it.
                Dim imagesQuery = From track In xmlDoc.Descendants(XName.Get("TAB_ImageTrack", "http://tempuri.org/DSet_LBErgebnis.xsd"))
                                  Select New With {
                                      .ImageName = track.Element(XName.Get("ImageName", "http://tempuri.org/DSet_LBErgebnis.xsd")).Value,
                                      .B64Code = track.Element(XName.Get("B64Code", "http://tempuri.org/DSet_LBErgebnis.xsd")).Value
                                  }

                ' The track name is normalised before comparison, for example "Nürburgring 24h"
                ' becomes "Nurburgring_24h". It is then compared case-sensitively with ImageName.
                Dim _vTrack As String = TrackName.Replace("ü", "u").Replace(" ", "_")
                Dim _ImageName As String
                Dim _B64Image As String
                For Each track In imagesQuery
                    _ImageName = track.ImageName
                    _B64Image = track.B64Code

                    ' The loop does not stop at a match, so if several rows match, the last one
                    ' wins. With no match, the picture box keeps its previous image.
                    If _vTrack = _ImageName Then
                        Dim _bytes As Image = Base64ToImage(_B64Image)     'Bytes to Image
                        pbTrackImage.Image = _bytes
                    End If

                Next

            End If

        Catch ex As Exception
            ' Every failure, including an invalid Base64 string, ends in this single message.
            MessageBox.Show("Error while reading the B64Image - Modul TrackImageLoad", "AccServerManager")
        End Try
    End Sub

#End Region

#Region "AutoStartServerList nach DataSet ListAutostartServer.xsd Laden"

    Public Sub AutoStartServerList()
        'Serverdaten in Listbox einlesen und einsetzen

        ListBox4.Items.Clear()

        ' The row count is stored globally before the list box is filled from the same table.
        GlobAutoStartServerCount = DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows.Count

        For Each tabrow As DataRow In DSet_ListAutostartServer.Tables("TAB_AutostartServer").Rows
            ListBox4.Items.Add(tabrow("ServerName").ToString)
        Next

    End Sub


    Private Sub BGW_ServerMultiStart_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BGW_ServerMultiStart.DoWork
        'Mehrere Server starten, gewählt oder alle
        GlobServerAutostartIsRunning = True


        ' For each selected server, DKlickListbox selects it as a double click would, ServerStart
        ' starts it, and then the worker waits GlobWaitTimeServerStart milliseconds before the
        ' next start.
        For i As Integer = 0 To ListBox1.Items.Count - 1    'Check Server list
            If ListBox1.GetSelected(i) = True Then          'Server selected for Start
                Dim IServerName As String = ListBox1.Items.Item(i).ToString

                DKlickListbox(IServerName)                  'Servername, wie auf Doppelklick und ServerBox wählen, Filename wird ermittelt
                ServerStart()

                Thread.Sleep(GlobWaitTimeServerStart)
            End If
        Next

        ' The selection is cleared, so a new run starts with nothing selected.
        ListBox1.ClearSelected()

        ' The flag is reset only when the loop completes. An exception inside the loop leaves it
        ' True.
        GlobServerAutostartIsRunning = False

    End Sub


#End Region

End Class
End Namespace
