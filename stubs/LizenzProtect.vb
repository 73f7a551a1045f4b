' Stand-in for the licence DLL Protect.dll (class Protect.ProtectDLL.LizenzProtect, called by Module_Protect.ProtectON).
' There is no licence service here: StartLizenz always refuses, so the program runs in its free "Standard" tier.
Namespace Protect.ProtectDLL
    Public Class LizenzProtect
        Public Property Lizenzfile As String
        Public Property VersionTrialCode As String
        Public Property VersionStandardCode As String
        Public Property VersionProfessionalCode As String
        Public Property VersionPremiumCode As String
        Public Property NameApp As String

        Public ReadOnly Property Lizenzaktiv As Boolean
        Public ReadOnly Property CheckDatum As String
        Public ReadOnly Property Lizenz As String
        Public ReadOnly Property LizenzCode As String
        Public ReadOnly Property Lizenznehmer As String
        Public ReadOnly Property LizenznehmerFirma As String
        Public ReadOnly Property LizenzErstellt As Date
        Public ReadOnly Property LizenzAblauf As Date
        Public ReadOnly Property LizenzVerlaengert As Date?
        Public ReadOnly Property LizenzSerial As String
        Public ReadOnly Property LizenzVersionKey As String
        Public ReadOnly Property LizenzProgrammVersion As String
        Public ReadOnly Property LizenzUserKey As String
        Public ReadOnly Property StatusStart As String
        Public ReadOnly Property StatusKeyRead As String
        Public ReadOnly Property StatusLizenzAktiv As String
        Public ReadOnly Property StatusCheckDatum As String
        Public ReadOnly Property StatusBlacklistet As String
        Public ReadOnly Property StatusLizenzDays As Integer

        Public Function StartLizenz() As Boolean
            Return False
        End Function
    End Class
End Namespace
