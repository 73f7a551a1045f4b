' The application settings that the typed table adapters read (My.MySettings.Default).
Namespace My
    Partial Friend NotInheritable Class MySettings
        Public Shared ReadOnly Property [Default] As New MySettings()

        ''' <summary>The database in GlobCommonData, the same file that Module_Datenbank opens.</summary>
        Public ReadOnly Property ACCSM_DatenbankConnectionString As String
            Get
                Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & AccServerManagerVX.GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
            End Get
        End Property
    End Class
End Namespace
