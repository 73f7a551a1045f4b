Imports Newtonsoft.Json
Imports System.IO
Imports System.Windows.Forms.Application

Namespace AccServerManagerV4
''' <summary>
''' Guards the license against a rolled-back system clock, decodes the license file and turns its
''' contents into shared global state. CheckDatum must run first, because KeyRead and SupportAktiv
''' both compare against the GlobDatumA that it sets. KeyRead decrypts accsmlib.json and fills the
''' license globals, including GlobDatum1 and GlobDatum2, which SupportAktiv then reads.
''' SupportAktiv writes the Base64 running version into the Status2 key of accmanager.ini, and
''' VersionSupport later reads that key back. Every function reads or writes accmanager.ini under
''' GlobPfad, and the Configuration section there carries state from one run to the next.
''' </summary>
Module Module_Lizenz

    Public Function CheckDatum() As String
        '=================================================================================
        'CheckDatum
        '
        'Systemdatum lesen und ini-Datei öffnen
        'Datum aus ini lesen
        'Datum mit SystemDatum vergleichen
        'Wenn System Datum = ini Datum dann SystemDatum in ini
        'Wenn System Datum < ini Datum dann Abbruch mit "Fake"
        'Wenn System Datum > ini Datum dann beide Datum = SystemDatum
        'SystemDatum in GlobDatumA Speichern
        'Datum in ini schreiben
        'Ende der Prozedure mit OK
        '=================================================================================
        Dim ResultCheckDatum As String = ""
        Dim ProfileDirPath As String = GlobPfad & "\accmanager.ini"
        ' Assigning a Date to a String uses the current culture's date format, and DateParsing
        ' receives that text back with an empty culture argument.
        Dim GlobStrNow As String = Date.Now.Date
        Dim StrIniDatum As String
        Dim SDatumA As Date
        Dim SDatumB As Date
        StrIniDatum = INI_ReadValueFromFile("Configuration", "Status", "", ProfileDirPath)

        ' A stored value of "0" or an empty one counts as a first run, so today is used and the
        ' comparison below falls into the equal branch.
        If StrIniDatum = "0" Or StrIniDatum = "" Then
            StrIniDatum = GlobStrNow
        End If

        SDatumA = DateParsing(GlobStrNow, "")
        SDatumB = DateParsing(StrIniDatum, "")

        ' The three branches cover every ordering, so ResultCheckDatum never stays empty.
        If SDatumA < SDatumB Then
            ResultCheckDatum = "Fake"
        ElseIf SDatumA = SDatumB Then
            ResultCheckDatum = "OK"
            StrIniDatum = GlobStrNow
        ElseIf SDatumA > SDatumB Then
            ResultCheckDatum = "OK"
            SDatumB = SDatumA
            StrIniDatum = GlobStrNow
        End If

        ' On "Fake", GlobDatumA keeps the later stored date. For example, with the stored day 10
        ' and today day 8, later day counts run from day 10.
        GlobDatumA = SDatumB
        GlobDatumStatus = ResultCheckDatum
        ' The Status key is written in every branch; on "Fake" StrIniDatum still holds the stored
        ' value, so it is rewritten unchanged.
        INI_WriteValueToFile("Configuration", "Status", StrIniDatum, ProfileDirPath)

        Return ResultCheckDatum

    End Function

    ''' <summary>
    ''' Returns "NO" when the key file is absent, when the decrypted name is "Error", or when any
    ''' exception occurs; otherwise it fills the license globals and returns "OK".
    ''' </summary>
    Public Function KeyRead() As String
        '=================================================================================
        'KeyRead
        '
        'Daten aus accsmlib.json lesen
        'Entschlüsselte Variablen füllen

        Dim KeyPath As String = GlobAppPfad & "\accsmlib.json"
        Dim ProfileDirPath As String = GlobPfad & "\accmanager.ini"
        If FileAction(KeyPath, "exist") <> 1 Then
            Return "NO"
        End If

        Try
            ' Set6 is used only as the key passed to Simple3Des and is never decrypted itself; the
            ' other seven fields are decrypted with it.
            Dim objConfig = JsonConvert.DeserializeObject(Of KeyCrypt)(File.ReadAllText(KeyPath))
            Dim PWK As String
            Dim DS1, DS2, DS3, DS4, DS5, DS7, DS8 As String
            Dim CR1, CR2, CR3, CR4, CR5, CR6, CR7, CR8 As String

            CR1 = objConfig.Set1
            CR2 = objConfig.Set2
            CR3 = objConfig.Set3
            CR4 = objConfig.Set4
            CR5 = objConfig.Set5
            CR6 = objConfig.Set6
            CR7 = objConfig.Set7
            CR8 = objConfig.Set8
            PWK = CR6

            Dim sh As New Simple3Des(PWK)
            DS1 = sh.DecryptData(CR1)
            DS2 = sh.DecryptData(CR2)
            DS3 = sh.DecryptData(CR3)
            DS4 = sh.DecryptData(CR4)
            DS5 = sh.DecryptData(CR5)
            DS7 = sh.DecryptData(CR7)
            DS8 = sh.DecryptData(CR8)
            '============================================

            Dim Result As String
            Dim Result1, Result2, Result3, Result4 As String
            Result4 = "OK"

            ' Status3 and Status4 hold Base64 forms of DS4 and DS7, and "NO" is the default when a
            ' key is missing.
            Result1 = INI_ReadValueFromFile("Configuration", "Status3", "NO", ProfileDirPath)
            Result2 = INI_ReadValueFromFile("Configuration", "Status4", "NO", ProfileDirPath)

            Dim TP1 As String = ToBase64(DS4)
            Dim TP2 As String = ToBase64(DS7)
            Dim TP3 As String = ToBase64("WHITE")

            Result = FromBase64(Result1)
            Result3 = FromBase64(Result2)

            ' The three keys are rewritten only when both stored values differ from the decrypted
            ' ones; if just one of them differs, nothing is written.
            If Result = "NO" Or Result <> DS4 Then
                If Result3 = "NO" Or Result3 <> DS7 Then
                    INI_WriteValueToFile("Configuration", "Status3", TP1, ProfileDirPath)
                    INI_WriteValueToFile("Configuration", "Status4", TP2, ProfileDirPath)
                    INI_WriteValueToFile("Configuration", "Status5", TP3, ProfileDirPath)
                End If
            End If

            Result = (GlobPfad = INI_ReadValueFromFile("Configuration", "Status3", "NO", ProfileDirPath))
            Result3 = (GlobPfad = INI_ReadValueFromFile("Configuration", "Status4", "NO", ProfileDirPath))

            ' This exit happens after the ini writes above but before any license global is set.
            If DS1 = "Error" Then
                KeyRead = "NO"
                Exit Function
            End If

            ' License dates are parsed as de-DE, while GlobDatumA is parsed with an empty culture
            ' argument.
            Dim LicenseBegin As Date = DateParsing(DS4, "de-DE")
            Dim LicenseSupport As Date = DateParsing(DS5, "de-DE")
            Dim LicenseTrial As Date = DateParsing(DS7, "de-DE")
            Dim LicenseGlobDatumA As Date = DateParsing(GlobDatumA, "")
            Dim TDateDiff As Long
            Dim SupportDateDiff As Long

            ' DateDiff("d", a, b) counts days from a to b. For example, GlobDatumA on day 5 and
            ' LicenseBegin on day 15 give 10; dates already past are clamped to 0 below.
            TDateDiff = DateDiff("d", LicenseGlobDatumA, LicenseBegin)
            SupportDateDiff = DateDiff("d", LicenseGlobDatumA, LicenseSupport)

            If TDateDiff <= 0 Then
                TDateDiff = 0
            End If

            If SupportDateDiff <= 0 Then
                SupportDateDiff = 0
            End If

            GlobLizenzName = DS1
            GlobLizenzSerial = DS2
            GlobLizenzVersion = DS3
            GlobDatum1 = LicenseBegin
            GlobDatum2 = LicenseSupport
            GlobDatumE = LicenseTrial
            GlobPTrial = DS8
            ' The count from LicenseBegin goes to GlobSupportDays, and the count from
            ' LicenseSupport goes to GlobTrialDays.
            GlobSupportDays = TDateDiff
            GlobTrialDays = SupportDateDiff
            GlobLizenzPWK = PWK

            ' Only exact matches select an edition; any other string, including an empty one,
            ' falls through to Standard with trial off.
            If GlobLizenzVersion = "V4-20200501-premium" Then
                GlobVersionbeta = (" - " & "Premium")
                GlobVersionTrial = False
            ElseIf GlobLizenzVersion = "V4-20200501-pro" Then
                GlobVersionbeta = (" - " & "Professional")
                GlobVersionTrial = False
            ElseIf GlobLizenzVersion = "V4-20200501-pro-trial" Then
                GlobVersionbeta = (" - " & "Professional")
                GlobVersionTrial = True
            Else
                GlobVersionbeta = (" - " & "Standard")
                GlobVersionTrial = False
            End If

            KeyRead = "OK"
        Catch ex As Exception
            ' Globals assigned before the exception keep their new values.
            KeyRead = "NO"
        End Try

    End Function

    ''' <summary>
    ''' Compares GlobDatum1 and GlobDatum2 from KeyRead against GlobDatumA from CheckDatum and sets
    ''' the two status globals; it returns "OK" in every case.
    ''' </summary>
    Function SupportAktiv() As String
        '=================================================================================
        'SupportAktiv
        '
        'ini-Datei laden
        'Support prüfen
        'Trial prüfen
        'Version prüfen

        Dim ProfileDirPath As String = GlobPfad & "\accmanager.ini"
        Dim LicenseTrial As Date = GlobDatum1
        Dim LicenseSupport As Date = GlobDatum2
        Dim SDatumA As Date = GlobDatumA
        Dim StrDatumStautus As String = GlobDatumStatus
        Dim QVersion As String = ToBase64(Application.ProductVersion)

        ' GlobDatum1 not earlier than GlobDatumA means support is OK, and only then is the running
        ' version stored in Status2 for VersionSupport.
        If LicenseTrial < SDatumA Then

            GlobSupportStatus = "OUT"
        Else
            GlobSupportStatus = "OK"
            INI_WriteValueToFile("Configuration", "Status2", QVersion, ProfileDirPath)
        End If

        If LicenseSupport < SDatumA Then
            GlobTrialStatus = "OUT"
        Else
            GlobTrialStatus = "OK"
        End If

        Return "OK"

    End Function

    Public Function VersionSupport() As String
        '=================================================================================
        'VersionSupport check if running version is newer than installet version 

        Dim ProfileDirPath As String = GlobPfad & "\accmanager.ini"
        Dim SW As String
        Dim SS As String
        Dim SupportVersion As String
        Dim runVersion As Integer = Replace(Application.ProductVersion, ".", "", , , CompareMethod.Text)

        SW = FromBase64(INI_ReadValueFromFile("Configuration", "Status2", "4.0.7.0", ProfileDirPath))

        If SW = "Error" Then
            SW = "4.0.7.0"
        End If

        GlobSupportVersion = SW

        Dim sVersion As Integer = Replace(SW, ".", "", , , CompareMethod.Text)

        ' A running version at or below the stored one is OK. For example, stored 4070 and running
        ' 4080 give "OUT".
        If runVersion <= sVersion Then
            SS = "OK"
        Else
            SS = "OUT"
        End If

        Return SS
    End Function

End Module
End Namespace
