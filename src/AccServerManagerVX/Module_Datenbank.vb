' Connects the program to the Access database file ACCSM_Datenbank.accdb in GlobalV.GlobCommonData
' through the ACE OLE DB provider. One module-level connection is opened by DBConnect and closed
' by DBConnectClose. The table, column and SQL helpers all run on that connection, so callers open
' it first and close it afterwards; DBConnectTest, DBPwSet and MaxIndex use private connections
' instead. File helpers copy the database to and from a backup folder, import it from the V4 data
' folder and compact it through the DAO engine, closing the shared connection before they replace
' the live file. DBSave and DBLoad move thirteen tables between the database and an XML file
' through the typed dataset DSet_Backup.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing

Namespace AccServerManagerVX
Module Module_Datenbank

#Region "Datenbak per Sql abfragen"


    ''' <summary>
    ''' Shared connection for DBTableExist, DBTableColums, DBFieldExists, DBCreateTable,
    ''' DBTableDelete and the SQL execution helpers. None of those open it themselves, so they must
    ''' run between DBConnect and DBConnectClose.
    ''' </summary>
    Dim conn As OleDbConnection


    ''' <summary>
    ''' Probes for the ACE OLE DB provider by creating a COM object from its ProgID. Any exception
    ''' is swallowed, so "FALSE" means only that no object could be created.
    ''' </summary>
    Public Function OleDBVorhanden() As String
        ' CreateObject finds the provider by its ProgID also where Type.GetTypeFromProgID is not implemented (Mono).
        Dim value As Object = Nothing
        Try : value = CreateObject("Microsoft.ACE.OLEDB.12.0") : Catch : End Try
        If value Is Nothing Then
            Return "FALSE"
        End If
        Return "OK"
    End Function

    ''' <summary>
    ''' Testet ob eine verniedenung mit der Datenbank kurz aufgebat werden kann.
    ''' </summary>
    ''' <returns>String</returns>
    Public Function DBConnectTest() As String
        Dim strCDRoom As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        Dim destFileName As String

        'Datei einlesen
        destFileName = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        ' The private connection is opened and closed at once and leaves the shared conn alone;
        ' any exception, such as a missing file or provider, gives "FALSE".
        Try
            Dim Conn1 As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & destFileName)
            Conn1.Open()
            Conn1.Close()
            Return "OK"
        Catch ex As Exception
            Return "FALSE"
        End Try
    End Function

    Public Function DBConnect() As Boolean
        Dim strCDRoom As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        Dim destFileName As String

        'Datei einlesen
        destFileName = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        Try
            ' Each call creates a new connection object and assigns it to conn, so DBConnectClose
            ' later closes the one from the most recent DBConnect.
            conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & destFileName)
            conn.Open()
            Return True
        Catch ex As Exception
            conn.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Datenbank Verbindung schließen
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Function DBConnectClose() As Boolean
        Try
            conn.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Datenbank Version lesen
    ''' </summary>
    ''' <returns>DBVersion Integer</returns>
    Public Function DBVersionRead() As Integer
        Dim DBVersion As Integer
        ' Manages the shared connection itself: it opens conn, reads the Version field of the
        ' first row of table Version and closes conn on every path, so a connection a caller
        ' opened before is replaced and closed here. -1 covers every failure: no connection, no
        ' Version table, an empty table (Read returns False and the field access throws), or a
        ' value CInt cannot convert.
        If (Not DBConnect()) Then
            Return -1
        End If
        If (Not DBTableExist("Version")) Then
            DBConnectClose()
            Return -1
        End If

        Try
            Dim da As OleDbDataAdapter = New OleDbDataAdapter()
            Dim sqlVLesen0 As String = "SELECT Version From Version"
            Dim cmd As OleDbCommand = New OleDbCommand()
            cmd.Connection = conn
            cmd.CommandText = sqlVLesen0
            da.SelectCommand = cmd
            Dim rdr As OleDbDataReader = cmd.ExecuteReader
            rdr.Read()
            DBVersion = CInt(rdr("Version"))
            DBConnectClose()
            Return DBVersion
        Catch ex As Exception
            DBConnectClose()
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Opens the file with the current password held in pw and runs ALTER DATABASE PASSWORD to set
    ''' NPW. The outcome is reported only in a message box; the function returns Nothing in both
    ''' cases.
    ''' </summary>
    Public Function DBPwSet()

        Dim strCDRoom As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        Dim destFileName As String

        'Datei einlesen
        destFileName = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"

        Dim pw As String = "NULL"
        Dim NPW As String = "Test"
        Dim conn1 As OleDbConnection = Nothing
        Try
            ' Mode=Share Exclusive is needed because Access changes the database password only on
            ' an exclusively opened file, so this fails while any other connection, the shared
            ' conn included, holds the file.
            conn1 = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & destFileName & ";Jet OLEDB:Database Password=" & pw & ";Mode=Share Exclusive")
            Dim sql As String
            ' The statement takes the new password first and the current one second.
            sql = "ALTER Database Password " & NPW & " " & pw & ";"
            Dim cmd As OleDbCommand = New OleDbCommand(sql, conn1)
            conn1.Open()
            cmd.ExecuteNonQuery()
            conn1.Close()
            MsgBox("Passwort geändert zu " & NPW)

        Catch ex As Exception
            If conn1 IsNot Nothing Then conn1.Close()
            MsgBox(Err.Description)
            Exit Function

        End Try
    End Function


    ''' <summary>
    ''' Prüft ob eine Tabelle in der Datenbank exestiert
    ''' </summary>
    ''' <param name="TBName">Tabellenname</param>
    ''' <returns></returns>
    Public Function DBTableExist(ByVal TBName As String) As Boolean

        ' Reads the Tables schema of the shared conn, which must already be open; an exception
        ' from GetSchema is not caught here and reaches the caller. Only rows of type TABLE are
        ' compared, so views and system tables are never reported as found.
        Dim myArray(100) As String
        Dim bFound As Boolean = False

        ' Collect all the tables from the MS Access database,
        ' put them into the data table dt.
        Dim dt As DataTable = conn.GetSchema("Tables")
        Dim i As Integer = 0
        For Each rw As DataRow In dt.Rows

            ' Only keep the "TABLES" that are put in by the user.
            If rw("TABLE_TYPE") = "TABLE" Then

                ' Put the table name into the string myArray(i)
                myArray(i) = rw("TABLE_NAME").ToString

                ' Look for the matching string.
                If myArray(i) = TBName Then
                    bFound = True
                End If
                i += 1
            End If
        Next
        Return bFound
    End Function

    ''' <summary>
    ''' Schreibt die Anzahl der Spalten einer Tabelle
    ''' </summary>
    ''' <param name="TableName">Tabellen Name</param>
    ''' <returns>Anzahl als Integer</returns>
    Public Function DBTableColums(ByVal TableName As String) As Integer
        ' Fills a DataTable with all rows of the table only to read its schema, then returns the
        ' column count. TableName goes into the SQL as it stands, so it must be a name that needs
        ' no brackets. On an error a message box appears and, with no Return in the Catch, the
        ' result is 0.
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim sSql As New String(Nothing)
        Dim NumCols As Integer
        Try
            dt.Reset()
            sSql = "SELECT * FROM " & TableName & " ;"
            cmd.Connection = conn
            cmd.CommandText = sSql
            da.SelectCommand = cmd
            da.Fill(dt)
            NumCols = dt.Columns.Count
            dt.Clear()
            Return NumCols
        Catch ex As Exception
            MessageBox.Show("Error on Modul 'DBTableColums' " & vbLf & " " & ex.Message, "ACC-Ligamanager")
        End Try
    End Function

    ''' <summary>
    ''' Prüft ob eine Spalte in einer Tabelle exestiert
    ''' </summary>
    ''' <param name="TableName">Tabellen Name</param>
    ''' <returns>Boolean</returns>
    Public Function DBFieldExists(ByVal TableName As String, ByVal ColumnName As String) As Boolean
        ' Uses the same probe as DBTableColums and tests ColumnName with
        ' DataColumnCollection.Contains, which ignores case. Any error, a missing table included,
        ' shows a message and gives False, so False alone does not tell a missing column from a
        ' missing table.
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim sSql As New String(Nothing)
        Try
            dt.Reset()
            sSql = "SELECT * FROM " & TableName & " ;"
            cmd.Connection = conn
            cmd.CommandText = sSql
            da.SelectCommand = cmd
            da.Fill(dt)
            If dt.Columns.Contains(ColumnName) Then
                dt.Clear()
                Return True
            Else
                dt.Clear()
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("Error on Modul 'DBFieldExists' " & vbLf & " " & ex.Message, "ACC-Ligamanager")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Erstellt eine Tabelle in der Datenbank
    ''' </summary>
    ''' <param name="TBName">Name der Tabelle als Text</param>
    ''' <param name="SQL">SQL Befehl als text</param>
    ''' <returns>Boolean</returns>
    Public Function DBCreateTable(ByVal TBName As String, ByVal SQL As String) As Boolean

        ' SQL runs only while DBTableExist finds no table named TBName, so TBName must be the name
        ' the statement creates; a repeated call then skips the statement and still returns True.
        ' An existing table is kept even if its columns differ. Any exception, also from the
        ' existence check, gives False.
        Try
            ' wenn die Tabelle nicht existiert anlegen
            If (DBTableExist(TBName) = False) Then
                Dim cmd As OleDbCommand = New OleDbCommand(SQL, conn)
                cmd.ExecuteNonQuery()
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' fügt zu einer bestehenden Tabelle eine Spalte hinzu
    ''' </summary>
    ''' <param name="SQL"> als text eingeben</param>
    ''' <returns>Boolean</returns>
    Public Function DBInsertColum(ByVal SQL As String) As Boolean
        ' Executes whatever statement it is given on the open shared conn; nothing checks that it
        ' adds a column. True means only that no exception occurred.
        Try

            Dim cmd1 As OleDbCommand = New OleDbCommand(SQL, conn)
            cmd1.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Daten in einer Tabelle eintragen
    ''' </summary>
    ''' <param name="SQL">Sql Abfrage</param>
    ''' <returns>Boolean</returns>
    Public Function DBInsertDaten(ByVal SQL As String) As Boolean
        ' Zuruck gabe ist boolean TRUE für erfolg FALSE für nicht durch geführt
        Try

            ' Works like DBInsertColum: the affected row count is discarded, so a statement that
            ' changes no rows still returns True.
            Dim cmd1 As OleDbCommand = New OleDbCommand(SQL, conn)
            cmd1.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Daten in einer Tabelle löschen
    ''' </summary>
    ''' <param name="TBName">Tabellen_Name</param>
    ''' <returns>Boolean</returns>
    Public Function DBTableDelete(ByVal TBName As String) As Boolean
        ' DROP TABLE removes the table with its structure, not just its rows. It runs only when
        ' DBTableExist finds the table, so a missing table counts as success.
        Dim SQL As String = "DROP TABLE  " & TBName
        Try
            If (DBTableExist(TBName)) Then
                Dim cmd1 As OleDbCommand = New OleDbCommand(SQL, conn)
                cmd1.ExecuteNonQuery()
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Daten in einer Tabelle löschen durch komplette SQL übergabe
    ''' </summary>
    ''' <param name="SQL">Sql Abfrage</param>
    ''' <returns>Boolean</returns>
    Public Function DBDeletDaten(ByVal SQL As String) As Boolean
        ' Zuruck gabe ist boolean TRUE für erfolg FALSE für nicht durch geführt
        Try

            ' As with DBInsertDaten, a DELETE that matches no rows still returns True; only an
            ' exception gives False.
            Dim cmd1 As OleDbCommand = New OleDbCommand(SQL, conn)
            cmd1.ExecuteNonQuery()

            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function


    Public Function DBDatenUpdate(ByVal SQL As String) As Boolean
        Try

            Dim cmd1 As OleDbCommand = New OleDbCommand(SQL, conn)
            cmd1.ExecuteNonQuery()
            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function


    ''' <summary>
    ''' Speichert die Datei als Backup und erstellt ein eindeutigen Dateinamen 
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Function DBFileSave() As Boolean

        Dim QuellDatei, ZielDatei, DateiDateName, Dateiname As String

        ' Copies the live file into DBBackupFiles under GlobalV.GlobPfad without touching the
        ' shared conn. The target name joins version and time: GlobDBVersion "7" gives
        ' ACCSM_Datenbank_V7_, then year-month-day, two underscores, the time as HHmmss and
        ' .accdb.
        Dim SDBVersion As String = GlobalV.GlobDBVersion
        Dim DateiDate As String = DateTime.Now.ToString("yyy-MM-dd__HHmmss")

        'Quell-Datei einlesen
        QuellDatei = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        DateiDateName = "ACCSM_Datenbank" & "_V" & SDBVersion & "_" & DateiDate & ".accdb"

        'Ziel-Datei
        ZielDatei = GlobalV.GlobPfad & "\DBBackupFiles\" & DateiDateName
        ' Only the bare file name is stored, and before the copy, so GlobDBBackupFile is set even
        ' when the copy fails.
        GlobalV.GlobDBBackupFile = DateiDateName

        If Not FileCopyRename(QuellDatei, ZielDatei) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Kopiert eine Datenbank aus dem Backupverzeichnis zurück
    ''' </summary>
    ''' <param name="DBFileName">Datenbankfilename mit Pfad</param>
    ''' <returns>Boolean</returns>
    Public Function DBFileResave(ByVal DBFileName As String)

        ' DBFileName is a name inside DBBackupFiles, such as one produced by DBFileSave, since the
        ' folder is put in front of it here.
        Dim QuellDatei, ZielDatei, DateiDateName As String

        'Quell-Datei einlesen
        QuellDatei = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        DateiDateName = DBFileName

        'Ziel-Datei
        ZielDatei = GlobalV.GlobPfad & "\DBBackupFiles\" & DateiDateName

        ' The shared conn is closed first so the live file is not held open while it is
        ' overwritten.
        DBConnectClose()
        ' Roles are reversed compared with DBFileSave: ZielDatei, the backup, is the source and
        ' QuellDatei, the live file, is the target.
        If Not FileCopyRename(ZielDatei, QuellDatei) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Replaces the live database with the file of the same name from GlobalV.GlobCommonDataV4; as
    ''' in DBFileResave, the shared conn is closed before the copy and a failed copy shows the
    ''' backup error message and returns False.
    ''' </summary>
    Public Function DBV4FileImport() As Boolean

        Dim QuellDatei, ZielDatei As String

        'Quell-Datei einlesen
        QuellDatei = GlobalV.GlobCommonDataV4 & "\ACCSM_Datenbank.accdb"

        'Ziel-Datei
        ZielDatei = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"

        DBConnectClose()
        If Not FileCopyRename(QuellDatei, ZielDatei) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Datenbank Komprimieren & Reparieren
    ''' </summary>
    Public Sub DBKompRep()
        ' Compacts through copies so the live file stays in place until a compacted file exists:
        ' the live file is copied to the Copy file, DAO compacts that into the Repair file, and
        ' only then is the live file deleted, Repair renamed to the live name and Copy removed. On
        ' failure the Catch removes Copy and, if present, Repair.
        Dim CDRoom As String = GlobalV.GlobCommonData
        Dim Datei As String
        Dim DateiKopieOrg As String
        Dim DateiKopieCopy As String
        Dim DateiKopieRep As String

        'Datei einlesen
        Datei = "ACCSM_Datenbank.accdb"


        DateiKopieOrg = CDRoom & "\ACCSM_Datenbank.accdb"
        DateiKopieCopy = CDRoom & "\ACCSM_DatenbankCopy.accdb"
        DateiKopieRep = CDRoom & "\ACCSM_DatenbankRepair.accdb"

        'vorher alle dateien löschen
        If (FileAction(DateiKopieCopy, "exist") = 1) Then
            FileAction(DateiKopieCopy, "delete")
        End If
        ' CompactDatabase does not overwrite an existing destination, so a Repair file left by an
        ' earlier run must be removed before it runs.
        If (FileAction(DateiKopieRep, "exist") = 1) Then
            FileAction(DateiKopieRep, "delete")
        End If

        'Kopie erstellen
        If Not FileCopyRename(DateiKopieOrg, DateiKopieCopy) Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcopy, "ACCServerManager")
            Exit Sub
        End If

        Try
            ' komprimieren und reparieren
            Dim dbe As New Microsoft.Office.Interop.Access.Dao.DBEngine
            Call dbe.CompactDatabase(DateiKopieCopy, DateiKopieRep)
            System.Windows.Forms.Application.DoEvents()

            'aktuelle datei schließen
            DBConnectClose()
            'alle dateine löschen
            My.Computer.FileSystem.DeleteFile(DateiKopieOrg)
            ' RenameFile takes only the new name, not a path, so Datei is the bare file name and
            ' the compacted file stays in the same folder.
            My.Computer.FileSystem.RenameFile(DateiKopieRep, Datei)
            My.Computer.FileSystem.DeleteFile(DateiKopieCopy)
            MessageBox.Show(My.Resources.Resources_Lang.dbserviceok, "ACCServerManager")
        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.dbkomperror, "ACCServerManager")
            My.Computer.FileSystem.DeleteFile(DateiKopieCopy)
            If (FileAction(DateiKopieRep, "exist") = 1) Then
                My.Computer.FileSystem.DeleteFile(DateiKopieRep)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Diese Funktion liefert den höchsten Spaltenwert aus der Spalte "Index" einer Tabelle deines Zugriffs, um eine eindeutige Identifizierung deiner Datensätze gewährleisten zu können
    ''' </summary>
    ''' <param name="Tabelle">Name der Tabelle</param>
    ''' <param name="Spalte">Index der Such-Spalte</param>
    ''' <returns>integer</returns>
    Public Function MaxIndex(ByVal Tabelle As String, ByVal Spalte As String) As Integer
        ' Opens its own connection instead of the shared conn and returns MAX of column Spalte in
        ' Tabelle, e.g. values 3, 7 and 5 give 7. The result goes to the function name, so every
        ' failure returns 0; an empty table yields a NULL maximum that CInt rejects, landing in
        ' the Catch.
        Dim connection As OleDbConnection
        Dim Datei As String

        'Datei einlesen
        Datei = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        'Verbindung zur Datenbank herstellen
        Try
            connection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & Datei)

            'Verbindung zur Datenbank öffnen
            connection.Open()
        Catch ex As Exception
            ' Execution continues after a failed open; the query below then throws and its Catch
            ' shows a second message.
            MessageBox.Show("Konnte keine Verbindung zur Datenbank herstellen!", "ACCServerManager")
        End Try


        Try
            Dim da As OleDbDataAdapter = New OleDbDataAdapter
            'SQL-Befehl zusammensetzen um den höchsten Spaltenwert auszulesen
            Dim sqlLesen As String = "SELECT MAX(" & Spalte & ") as MaxSpalte FROM " & Tabelle

            'Neuen Befehl aufsetzen
            Dim cmd As OleDbCommand = New OleDbCommand

            'Verbindung zur Datenbank hinzufügen
            cmd.Connection = connection
            'SQL-Befehl hinzufügen
            cmd.CommandText = sqlLesen
            'Command dem Adapter zuweisen
            da.SelectCommand = cmd

            'Datenreader erzeugen um mit dem Adapter den SQL-Befehl auszuführen und um auf die Daten zugreifen zu können
            Dim rdr As OleDbDataReader = cmd.ExecuteReader
            'Daten lesen
            rdr.Read()
            'Letzten Spaltenwert auslesen

            MaxIndex = CInt(rdr("MaxSpalte"))

            'Datenbankverbindung schließen
            connection.Close()
        Catch ex As Exception

            MessageBox.Show("Fehler bei der SQL-Tabellenabfrage MaxIndex", "ACC-Ligamanager")
            If connection IsNot Nothing Then connection.Close()

        End Try
    End Function

#End Region


#Region "Datenbank Speichern"

    ''' <summary>
    ''' Datenbank als Backup_Set Speichern
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Function DBSave() As Boolean
        Try
            ' Fills DSet_Backup from thirteen table adapters, which are not given the shared conn,
            ' and writes the dataset as XML into GlobPfad\DBBackup as DBBackup.xml plus a copy
            ' DBBackup1.xml, the format DBLoad reads back.
            Dim dsDBS As New DSet_Backup

            Dim taDBSacc_bop_laws As New DSet_BackupTableAdapters.ACCBopLawsTA
            Dim taDBSacc_bop_listen As New DSet_BackupTableAdapters.ACCBopListenTA
            Dim taDBSacc_entrylist As New DSet_BackupTableAdapters.ACCEntrylistTA
            Dim taDBSacc_entryteam As New DSet_BackupTableAdapters.ACCEntryTeamTA
            Dim taDBSacc_fahrer As New DSet_BackupTableAdapters.ACCFahrerTA
            Dim taDBSacc_teamfahrer As New DSet_BackupTableAdapters.ACCTeamFahrerTA
            Dim taDBSacc_team As New DSet_BackupTableAdapters.ACCTeamTA
            Dim taDBSacc_tracks As New DSet_BackupTableAdapters.ACCTracksTA
            Dim taDBSdata_cars As New DSet_BackupTableAdapters.DataCarsTA
            Dim taDBSdata_cat As New DSet_BackupTableAdapters.DataCatTA
            Dim taDBSdata_cups As New DSet_BackupTableAdapters.DataCupsTA
            Dim taDBSdata_nation As New DSet_BackupTableAdapters.DataNationTA
            Dim taDBSversion As New DSet_BackupTableAdapters.VersionTA

            Dim tbl_acc_tracks As System.Data.DataTable = dsDBS.Tables("ACCTracks")
            Dim tbl_acc_bop_laws As System.Data.DataTable = dsDBS.Tables("ACCBopLaws")
            Dim tbl_acc_bop_listen As System.Data.DataTable = dsDBS.Tables("ACCBopListen")
            Dim tbl_acc_teamm As System.Data.DataTable = dsDBS.Tables("ACCETeam")
            Dim tbl_acc_teamfahrer As System.Data.DataTable = dsDBS.Tables("ACCTeamFahrer")
            Dim tbl_acc_team As System.Data.DataTable = dsDBS.Tables("ACCTeam")
            Dim tbl_acc_fahrer As System.Data.DataTable = dsDBS.Tables("ACCFahrer")
            Dim tbl_acc_entrylist As System.Data.DataTable = dsDBS.Tables("ACCEntrylist")
            Dim tbl_data_nation As System.Data.DataTable = dsDBS.Tables("DataNation")
            Dim tbl_data_cups As System.Data.DataTable = dsDBS.Tables("DataCups")
            Dim tbl_data_cat As System.Data.DataTable = dsDBS.Tables("DataCat")
            Dim tbl_data_cars As System.Data.DataTable = dsDBS.Tables("DataCars")
            Dim tbl_version As System.Data.DataTable = dsDBS.Tables("Version")

            taDBSacc_tracks.Fill(tbl_acc_tracks)
            taDBSacc_bop_laws.Fill(tbl_acc_bop_laws)
            taDBSacc_bop_listen.Fill(tbl_acc_bop_listen)
            taDBSacc_entryteam.Fill(tbl_acc_teamm)
            taDBSdata_nation.Fill(tbl_data_nation)
            taDBSdata_cups.Fill(tbl_data_cups)
            taDBSdata_cat.Fill(tbl_data_cat)
            taDBSdata_cars.Fill(tbl_data_cars)
            taDBSacc_teamfahrer.Fill(tbl_acc_teamfahrer)
            taDBSacc_team.Fill(tbl_acc_team)
            taDBSacc_fahrer.Fill(tbl_acc_fahrer)
            taDBSacc_entrylist.Fill(tbl_acc_entrylist)
            taDBSversion.Fill(tbl_version)

            'Variablen deklarieren
            Dim Datei As String = "DBBackup"
            Dim DatEnde As String = ".xml"
            Dim FilePath As String = GlobPfad & "\DBBackup"
            'Verzeichnis anlegen
            If FileAction(FilePath, "exist") = 0 Then
                DirAction(FilePath, "create")
            End If
            Dim DPath1 As String = GlobPfad & "\DBBackup\" & Datei & DatEnde
            Dim DPath As String = GlobPfad & "\DBBackup\" & Datei & 1 & DatEnde
            MultiFileName(FilePath, Datei, DatEnde)

            'Sicherungsdatei erstellen
            dsDBS.WriteXml(DPath1)

            'Kopie um zu schauen wie es aussieht
            dsDBS.WriteXml(DPath)
            System.Windows.Forms.MessageBox.Show(My.Resources.Resources_Lang.backupdb, "ACC ServerManager")
            Return True
        Catch ex As Exception
            ' Any failure returns False without a message; the success message appears only after
            ' both files are written.
            Return False
        End Try


    End Function


    Public Function DBLoad(ByVal BFileName As String) As Boolean

        Try
            Dim PathBF As String = GlobPfad & "\DBBackup\" & BFileName
            ' BFileName is a file name inside GlobPfad\DBBackup; if it is missing, a message is
            ' shown and Exit Function returns the default False before anything is deleted.
            If FileAction(PathBF, "exist") <> 1 Then
                MessageBox.Show(My.Resources.Resources_Lang.backupfileerror, "ACC ServerManager")
                Exit Function
            End If
            ' ReadXml fills this typed dataset, whose tables already define the columns, so the
            ' file DBSave writes without an inline schema maps onto the same tables.
            Dim dsDBS As New DSet_Backup

            Dim taDBSacc_bop_laws As New DSet_BackupTableAdapters.ACCBopLawsTA
            Dim taDBSacc_bop_listen As New DSet_BackupTableAdapters.ACCBopListenTA
            Dim taDBSacc_entrylist As New DSet_BackupTableAdapters.ACCEntrylistTA
            Dim taDBSacc_entryteam As New DSet_BackupTableAdapters.ACCEntryTeamTA
            Dim taDBSacc_fahrer As New DSet_BackupTableAdapters.ACCFahrerTA
            Dim taDBSacc_teamfahrer As New DSet_BackupTableAdapters.ACCTeamFahrerTA
            Dim taDBSacc_team As New DSet_BackupTableAdapters.ACCTeamTA
            Dim taDBSacc_tracks As New DSet_BackupTableAdapters.ACCTracksTA
            Dim taDBSdata_cars As New DSet_BackupTableAdapters.DataCarsTA
            Dim taDBSdata_cat As New DSet_BackupTableAdapters.DataCatTA
            Dim taDBSdata_cups As New DSet_BackupTableAdapters.DataCupsTA
            Dim taDBSdata_nation As New DSet_BackupTableAdapters.DataNationTA
            Dim taDBSversion As New DSet_BackupTableAdapters.VersionTA

            Dim tbl_acc_tracks As System.Data.DataTable = dsDBS.Tables("ACCTracks")
            Dim tbl_acc_bop_laws As System.Data.DataTable = dsDBS.Tables("ACCBopLaws")
            Dim tbl_acc_bop_listen As System.Data.DataTable = dsDBS.Tables("ACCBopListen")
            Dim tbl_acc_teamm As System.Data.DataTable = dsDBS.Tables("ACCETeam")
            Dim tbl_acc_teamfahrer As System.Data.DataTable = dsDBS.Tables("ACCTeamFahrer")
            Dim tbl_acc_team As System.Data.DataTable = dsDBS.Tables("ACCTeam")
            Dim tbl_acc_fahrer As System.Data.DataTable = dsDBS.Tables("ACCFahrer")
            Dim tbl_acc_entrylist As System.Data.DataTable = dsDBS.Tables("ACCEntrylist")
            Dim tbl_data_nation As System.Data.DataTable = dsDBS.Tables("DataNation")
            Dim tbl_data_cups As System.Data.DataTable = dsDBS.Tables("DataCups")
            Dim tbl_data_cat As System.Data.DataTable = dsDBS.Tables("DataCat")
            Dim tbl_data_cars As System.Data.DataTable = dsDBS.Tables("DataCars")
            Dim tbl_version As System.Data.DataTable = dsDBS.Tables("Version")


            'Datei einlesen
            dsDBS.ReadXml(PathBF)

            'Datenbank löschen
            taDBSacc_bop_laws.DeleteAll()
            ' All tables are emptied after the XML is read. If any Update then fails,
            ' the result is False and the tables stay partly or fully empty.
            taDBSacc_bop_listen.DeleteAll()
            taDBSacc_entrylist.DeleteAll()
            taDBSacc_entryteam.DeleteAll()
            taDBSacc_fahrer.DeleteAll()
            taDBSacc_teamfahrer.DeleteAll()
            taDBSacc_team.DeleteAll()
            taDBSacc_tracks.DeleteAll()
            taDBSdata_cars.DeleteAll()
            taDBSdata_cat.DeleteAll()
            taDBSdata_cups.DeleteAll()
            taDBSdata_nation.DeleteAll()
            taDBSversion.DeleteAll()

            'Daten in die Datenbank übertragen und speichern ist wichtig !!
            taDBSacc_tracks.Update(tbl_acc_tracks)
            ' Each Update inserts rows because ReadXml leaves every loaded row in the Added state,
            ' so the emptied tables are refilled with the rows from the file.
            taDBSacc_bop_laws.Update(tbl_acc_bop_laws)
            taDBSacc_bop_listen.Update(tbl_acc_bop_listen)
            taDBSacc_entryteam.Update(tbl_acc_teamm)
            taDBSdata_nation.Update(tbl_data_nation)
            taDBSdata_cups.Update(tbl_data_cups)
            taDBSdata_cat.Update(tbl_data_cat)
            taDBSdata_cars.Update(tbl_data_cars)
            taDBSacc_teamfahrer.Update(tbl_acc_teamfahrer)
            taDBSacc_team.Update(tbl_acc_team)
            taDBSacc_fahrer.Update(tbl_acc_fahrer)
            taDBSacc_entrylist.Update(tbl_acc_entrylist)
            taDBSversion.Update(tbl_version)
            System.Windows.Forms.MessageBox.Show(My.Resources.Resources_Lang.backupread & vbLf & BFileName, "ACC ServerManager")
            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

#End Region

End Module
End Namespace
