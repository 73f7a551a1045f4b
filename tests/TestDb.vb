' Test helper: a fresh database made from the shipped src/Database/ACCSM_Datenbank.sql in a temp folder.
Imports Mono.Data.Sqlite

Public Module TestDb
    ''' <summary>Makes a new temp folder with ACCSM_Datenbank.accdb in it (version 5530, or with beforeUpdates the
    ''' database as it was before version 4100) and points GlobalV.GlobCommonData, which the adapters read, at it.
    ''' Returns the folder.</summary>
    Public Function Create(Optional beforeUpdates As Boolean = False) As String
        Dim dir = Path.Combine(Path.GetTempPath(), "accsm-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim sql = File.ReadAllText(FindSql())
        If beforeUpdates Then sql = sql.Substring(0, sql.IndexOf(vbLf & "-- @@ update chain")) & "COMMIT;"
        Using conn As New SqliteConnection("Data Source=" & Path.Combine(dir, "ACCSM_Datenbank.accdb"))
            conn.Open()
            Using cmd As New SqliteCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        GlobalV.GlobCommonData = dir
        Return dir
    End Function

    Private Function FindSql() As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While d IsNot Nothing
            Dim f = Path.Combine(d.FullName, "src", "Database", "ACCSM_Datenbank.sql")
            If File.Exists(f) Then Return f
            d = d.Parent
        End While
        Throw New FileNotFoundException("src/Database/ACCSM_Datenbank.sql")
    End Function
End Module
