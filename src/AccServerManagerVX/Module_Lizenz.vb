' Records the program version Base64-encoded in accmanager.ini under Configuration, Status2, and
' checks the running version against it. SupportAktiv writes it only while GlobProtLizenzAktiv is
' set; VersionSupport reads it, also into GlobSupportVersion, and answers "OK" or "OUT".
Namespace AccServerManagerVX
Module Module_Lizenz


    Public Function SupportAktiv() As String

        Dim Datei As String = GlobPfad & "\accmanager.ini"
        Dim BaseVersion As String = ToBase64(Application.ProductVersion)
        If GlobProtLizenzAktiv Then InI.INI_WriteValueToFile("Configuration", "Status2", BaseVersion, Datei)

        Return "OK"

    End Function


    Public Function VersionSupport() As String

        Dim Datei As String = GlobPfad & "\accmanager.ini"
        Dim appVersion As Integer
        appVersion = Replace(Application.ProductVersion, ".", "", 1, -1, CompareMethod.Text)

        Dim ergebnis As String
        Dim sup As Integer
        ergebnis = FromBase64(InI.INI_ReadValueFromFile("Configuration", "Status2", "NS4wLjAuMA==", Datei))

        '25.09.2023 beim update in debugmodus
        If ergebnis = "Error" Then
            ergebnis = "5.0.0.0"
        End If

        GlobSupportVersion = ergebnis

        sup = Replace(ergebnis, ".", "", 1, -1, CompareMethod.Text)

        If appVersion <= sup Then
            Return "OK"
        Else
            Return "OUT"
        End If

    End Function

End Module
End Namespace
