Imports System.Windows.Forms

Namespace AccServerManagerVX
Module Module_Protect
    ''' <summary>
    ''' Copies the licence data into the global fields only when StartLizenz returns True.
    ''' </summary>
    Public Sub ProtectON()
        ' A fresh LizenzProtect instance is built on each call, so nothing carries over between
        ' calls except what ends up in the GlobProt globals.
        Dim clsProt As New Protect.ProtectDLL.LizenzProtect
        clsProt.Lizenzfile = "lizenz.key"
        ' Every input property, including the four edition codes and NameApp, is assigned before
        ' StartLizenz is evaluated below.
        clsProt.VersionTrialCode = "{TRI_PLACEHOLDER}"
        clsProt.VersionStandardCode = "{BAS_PLACEHOLDER}"
        clsProt.VersionProfessionalCode = "{PRO_PLACEHOLDER}"
        clsProt.VersionPremiumCode = "{PRE_PLACEHOLDER}"
        clsProt.NameApp = "ACCSMV5"

        ' When the start fails, none of the globals are written and they keep whatever values they
        ' had before.
        If clsProt.StartLizenz = True Then

            ' The assignments below copy values one to one from the instance, with no conversion
            ' or check in between.
            GlobProtLizenzAktiv = clsProt.Lizenzaktiv
            GlobProtLizenzCheckDatum = clsProt.CheckDatum

            GlobProtLizenz = clsProt.Lizenz
            GlobProtLizenzCode = clsProt.LizenzCode
            GlobProtLizenznehmer = clsProt.Lizenznehmer
            GlobProtFirma = clsProt.LizenznehmerFirma

            GlobProtLizenzErstellt = clsProt.LizenzErstellt
            GlobProtLizenzAblauf = clsProt.LizenzAblauf
            GlobProtLizenzVerlaengert = clsProt.LizenzVerlaengert
            GlobProtLizenzSerial = clsProt.LizenzSerial

            GlobProtLizenzVersionKey = clsProt.LizenzVersionKey
            GlobProtLizenzProgrammVersion = clsProt.LizenzProgrammVersion
            GlobProtLizenzUserKey = clsProt.LizenzUserKey

            ' Status values from each stage are copied as well as the licence data itself.
            GlobProtStatusStart = clsProt.StatusStart
            GlobProtStatusKeyRead = clsProt.StatusKeyRead
            GlobProtStatusLizenzAktiv = clsProt.StatusLizenzAktiv
            GlobProtStatusCheckDatum = clsProt.StatusCheckDatum
            GlobProtStatusBlacklistet = clsProt.StatusBlacklistet

            ' The day count comes from StatusLizenzDays, not from a Lizenz property.
            GlobProtLizenzDays = clsProt.StatusLizenzDays
            ' The reference is cleared only on the success path; otherwise the local leaves scope
            ' at End Sub.
            clsProt = Nothing
        End If
    End Sub

End Module
End Namespace
