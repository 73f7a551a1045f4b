Imports Newtonsoft.Json.Linq
Imports System.IO
Imports System.Text

Namespace AccServerManagerVX
Module Module_WeatherJson

    ''' <summary>
    ''' Läd Journaldaten oder wetterdaten vom HDD, wie im Programm consolo bereitgestellt wird.
    ''' </summary>
    ''' <param name="jsonFileName">Kompletter Pfad zur JSON Datei</param>
    ''' <returns>liefert entweder daten als JObject oder nichts (wenn es die datei nicht gibt)</returns>
    Public Function LoadJsonConditionsToObj(jsonFileName As String) As JObject
        Dim utf8 As New UnicodeEncoding(False, False)
        Dim unicode As New UTF8Encoding(False, False)
        Dim my_weatherDataObj As JObject
        ' A missing file returns Nothing instead of throwing, so callers must check for Nothing.
        ' Malformed JSON or a root that is not an object still throws from JObject.Parse.
        If File.Exists(jsonFileName) Then
            my_weatherDataObj = New JObject()
            ' No encoding is passed here, unlike LoadJsonFileToObj, which reads explicitly as
            ' UTF-8.
            my_weatherDataObj = JObject.Parse(My.Computer.FileSystem.ReadAllText(jsonFileName))
            Return my_weatherDataObj
        Else
            Return Nothing
        End If
    End Function


    ''' <summary>
    ''' Läd Wettereinrichtungsdaten oder Journal Daten
    ''' </summary>
    ''' <param name="jsonFileName">Kompletter Pfad zur JSON Datei</param>
    ''' <returns>liefert entweder daten als JObject oder nichts (wenn es die datei nicht gibt)</returns>
    Public Function LoadJsonFileToObj(jsonFileName As String) As JObject
        Dim unicode As New UTF8Encoding(False, False)
        Dim utf8 As New UnicodeEncoding(False, False)
        Dim MyJSONLogfileCfgObj As JObject
        If File.Exists(jsonFileName) Then
            MyJSONLogfileCfgObj = New JObject()
            ' Reads as UTF-8 without a byte order mark, the same encoding SaveDataToJsonFile
            ' writes. The missing-file and parse rules of LoadJsonConditionsToObj apply.
            MyJSONLogfileCfgObj = JObject.Parse(My.Computer.FileSystem.ReadAllText(jsonFileName, unicode))
            Return MyJSONLogfileCfgObj
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Sicher den Inhalt des WeatherDataObJ in einem Json File auf HDD
    ''' </summary>
    ''' <param name="jsonFileName">Kompletter Pfad zur JSON Datei</param>
    ''' <param name="JSONObj">JObj mit den Daten die im File gesichert werden sollen</param>
    ''' <returns>Meldung für das Detailfenster</returns>
    Public Function SaveDataToJsonFile(jsonFileName As String, JSONObj As JObject) As String
        ' With no object, nothing is written and any existing file stays unchanged. The caller
        ' only sees the returned message.
        If JSONObj IsNot Nothing Then
            ' JObject.ToString produces indented JSON.
            Dim settingAsJson As String = JSONObj.ToString()
            ' WriteAllText does not create folders, so the directory has to exist before writing.
            CreateDirectoryForFilePathIfNotExists(jsonFileName) 'immer Sicherstellen, das es den Pfad gibt.
            Dim unicode As New UTF8Encoding(False, False)
            Dim utf8 As New UnicodeEncoding(False, False)
            ' False overwrites the file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(jsonFileName, settingAsJson, False, unicode)
            Return "Daten in Datei geschrieben"
        Else
            Return "Es liegen keine Wetterdaten zum Speichern vor."
        End If

    End Function

    ''' <summary>
    ''' Juckt ein Verzeichnis auf vorhandensein und legt es sonst an.
    ''' </summary>
    ''' <param name="filePath">Der volle Pfad incl. Datei die gerade geskripst werden soll</param>
    Public Sub CreateDirectoryForFilePathIfNotExists(ByVal filePath As String)
        ' Ermitteln des Verzeichnispfads aus dem übergebenen Dateipfad
        Dim directoryPath As String = System.IO.Path.GetDirectoryName(filePath)

        ' Überprüfen, ob das Verzeichnis bereits existiert
        If Not System.IO.Directory.Exists(directoryPath) Then
            ' Verzeichnis existiert nicht, also erstellen
            System.IO.Directory.CreateDirectory(directoryPath)
            Console.WriteLine("Die fehlenden Ordner wurden erfolgreich erstellt: " & directoryPath)
        Else
            Console.WriteLine("Der Verzeichnispfad existiert bereits: " & directoryPath)
        End If
    End Sub

End Module
End Namespace
