' Stand-in for the DAO engine of Access (Microsoft.Office.Interop.Access.Dao.DBEngine, a COM class), which is not on
' Linux. CompactDatabase hands on to SQLite: VACUUM INTO writes a compacted copy of the (SQLite) database file.
Imports Mono.Data.Sqlite

Namespace Microsoft.Office.Interop.Access.Dao

    Public Class DBEngine
        ''' <summary>Writes a compacted copy of srcName to dstName; like DAO it fails when dstName exists.</summary>
        Public Sub CompactDatabase(srcName As String, dstName As String)
            Dim src = srcName.Replace("\", "/")
            Dim dst = dstName.Replace("\", "/")
            If Not IO.File.Exists(src) Then Throw New IO.FileNotFoundException("Could not find file '" & src & "'.", src)
            If IO.File.Exists(dst) Then Throw New IO.IOException("Database '" & dst & "' already exists.")
            Using conn As New SqliteConnection("Data Source=" & src)
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO @dst", conn)
                    cmd.Parameters.Add(New SqliteParameter("@dst", dst))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
