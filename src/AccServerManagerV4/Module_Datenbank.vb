Imports System.Data.OleDb
Imports System.IO

Namespace AccServerManagerV4
Module Module_Datenbank

    ''' <summary>
    ''' Shared connection used by every helper that takes no connection of its own. DBConnect
    ''' replaces it, DBConnectClose closes it, and callers must open it before calling DBTableExist,
    ''' DBCreateTable, DBInsertDaten and the other SQL helpers.
    ''' </summary>
    Dim conn As OleDbConnection

#Region "Datenbank - grundlegende Funktionsabfragen"

    ''' <summary>
    ''' Returns the strings "OK" or "FALSE", not a Boolean. It only checks that the ACE provider is
    ''' registered and does not touch the database file.
    ''' </summary>
    Function OleDBVorhanden() As String
        If (Type.GetTypeFromProgID("Microsoft.ACE.OLEDB.12.0") Is Nothing) Then
            Return "FALSE"
        Else
            Return "OK"
        End If
    End Function

    ''' <summary>
    ''' Module to Test the Connection to an not open Databese
    ''' Return Value - String:
    ''' - FALSE --> Connection not possible
    ''' - OK --> Acces is possible
    ''' </summary>
    ''' <returns></returns>
    Function DBConnectTest() As String

        ' Zugriff Verbindung für die DB aufbauen
        Dim StrDatenbank As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V4\ACCSM_Datenbank.accdb"

        Try
            ' Uses a connection of its own, so the shared conn is left untouched. Any exception,
            ' such as a missing file, a missing provider or a locked file, becomes "FALSE".
            Dim OleDbConnectionTest As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & StrDatenbank)
            OleDbConnectionTest.Open()
            OleDbConnectionTest.Close()
            Return "OK"
        Catch ex As Exception
            Return "FALSE"
        End Try

    End Function


    ''' <summary>
    ''' Returns -1 if the connection fails, if the Version table is missing or if the read fails.
    ''' Once DBConnect has succeeded, the shared connection is closed on every path.
    ''' </summary>
    Function DBVersionRead() As Integer
        ' Programm zum einlesen der DBVerion
        If DBConnect() = False Then
            Return -1
        End If

        ' DBTableExist needs the open shared connection, so this check has to come after
        ' DBConnect.
        If Not DBTableExist("Version") Then
            DBConnectClose()
            Return -1
        End If

        Dim rueckgabewert As Integer

        Dim Datenbank As OleDbDataAdapter
        Datenbank = New OleDbDataAdapter
        Dim SQL As String = "SELECT Version From Version"

        Dim befehl As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim leser As OleDb.OleDbDataReader

        Try
            With Datenbank
                ' Erstellen der Befehle um Daten auszulesen

                ' Setzt des Select Befehl um alle Daten auszulesen und zu sortieren 
                befehl.Connection = conn
                befehl.CommandText = SQL
                .SelectCommand = befehl


                'Starten des Lese Befehles und schreiben des in einer variable
                leser = befehl.ExecuteReader()
                ' Only the first row of Version is used. If the table is empty, Read returns
                ' False, the field access below throws, and the catch returns -1.
                leser.Read()
                rueckgabewert = leser("Version")
                ' Datenbankverbindung schließen nach erfolgreicher abfrage
                DBConnectClose()
                Return rueckgabewert

            End With
        Catch ex As Exception
            DBConnectClose()
            Return -1
        End Try

    End Function


    Function DBConnect() As Boolean
        ' Programm zum einlesen der Daten aus einer DB File wird als True zurückgegeben, wenn erfolg Hat
        ' Die Connection wird dabei Global in conn gespeichert zur weiterverwendung in anderen Quellen
        ' Die DBConnect wird als Boolean Zurückgegeben

        ' Öffnet die Access Datenbank und Liest die vorhandenen Daten aus, wenn erfolgreich 
        ' dann wird True zurückgegeben

        ' Zugriff Verbindung für die DB aufbauen
        Dim StrDatenbank As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V4\ACCSM_Datenbank.accdb"

        ' Verbindung Verhandschlagen oder Default Daten anzeigen und Exit
        Try
            conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & StrDatenbank)

            'Verbindung zur Datenbank öffnen
            conn.Open()

            ' Rückgabe Wert Connection erfolgreich!
            Return True

        Catch ex As Exception
            ' Verbindung schließen
            conn.Close()

            ' Rückgabe Wert Fehlgeschlagen!
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Returns False only if Close throws, for example when conn is still Nothing because DBConnect
    ''' never ran. Closing a connection that is already closed does not throw.
    ''' </summary>
    Function DBConnectClose() As Boolean
        ' Funktion zum Schließen der Datenbankverbindung
        Try
            conn.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Function DBPwSet()

        ' Zugriff Verbindung für die DB aufbauen
        Dim StrDatenbank As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ACC-ServerManager_V4\ACCSM_Datenbank.accdb"
        Dim altesPWD As String = "NULL"
        Dim neuesPWD As String = "Test"


        ' Sicherheit für Datenbank erzeugen
        Dim OleConnection As OleDbConnection = Nothing
        Try
            ' Access only lets the database password change on an exclusive open, which is why
            ' Mode=Share Exclusive is set here.
            OleConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & StrDatenbank & ";Jet OLEDB:Database Password=" & altesPWD & ";Mode=Share Exclusive")

            ' DAO Sql Befehl um ein Password in der Datenbank ohne Zutun zu setzen
            Dim CreateCommand As String = ("ALTER Database Password " & neuesPWD & " " & altesPWD & ";")
            Dim X As OleDb.OleDbCommand = New OleDb.OleDbCommand(CreateCommand, OleConnection)
            OleConnection.Open()
            X.ExecuteNonQuery()
            OleConnection.Close()
            MsgBox("Passwort geändert zu " & neuesPWD)

        Catch ex As Exception
            ' Verbindung schließen / Schreiben versucht wird!
            If OleConnection IsNot Nothing Then OleConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Needs the shared connection open. Only rows with TABLE_TYPE "TABLE" count, so system tables
    ''' and saved queries never match.
    ''' </summary>
    Function DBTableExist(ByVal TBName As String) As Boolean
        ' Holds at most 101 user table names. A 102nd user table makes the index throw, and this
        ' method does not catch it.
        Dim tblCols(100) As String
        Dim TBexist As Boolean = False
        Dim tblSche As DataTable
        tblSche = conn.GetSchema("Tables")

        Dim iCounter As Integer = 0

        ' Abfrage der vorhandenen Tabellen
        For Each row As DataRow In tblSche.Rows
            If row("TABLE_TYPE") = "TABLE" Then
                tblCols(iCounter) = row("TABLE_NAME").ToString
                If (tblCols(iCounter) = TBName) Then
                    TBexist = True
                End If
                iCounter += 1
            End If
        Next

        Return TBexist

    End Function

    ''' <summary>
    ''' Fills the whole table only to count its columns. On any error it shows a message and returns
    ''' the Integer default 0.
    ''' </summary>
    Function DBTableColums(ByVal TableName As String) As Integer
        ' Funktion um die Spaltenanzahl der entsprechenden Tabelle zu zählen


        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim dataadapter As New System.Data.OleDb.OleDbDataAdapter
        Dim table As New DataTable
        Dim SQL As String = New String(Nothing)

        Try

            table.Reset()
            ' The table name is concatenated without brackets, so a name with spaces or a reserved
            ' word must arrive already bracketed.
            SQL = "SELECT * FROM " & TableName & " ;"
            cmd.Connection = conn
            cmd.CommandText = SQL

            dataadapter.SelectCommand = cmd

            dataadapter.Fill(table)
            Dim countcol As Integer = table.Columns.Count()
            table.Clear()

            Return countcol

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Error on Modul 'DBTableColums' " & vbLf & " " & ex.Message, "ACC-Ligamanager")
        End Try


    End Function

    ''' <summary>
    ''' Any error, including a table that does not exist, shows a message and returns False. An
    ''' unknown table therefore looks the same as a missing column.
    ''' </summary>
    Function DBFieldExists(ByVal TableName As String, ByVal ColumnName As String) As Boolean
        ' Testfunction about name in the DB Table

        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim dataadapter As New System.Data.OleDb.OleDbDataAdapter
        Dim table As New DataTable
        Dim SQL As String = New String(Nothing)

        Try

            table.Reset()
            SQL = "SELECT * FROM " & TableName & " ;"
            cmd.Connection = conn
            cmd.CommandText = SQL

            dataadapter.SelectCommand = cmd

            dataadapter.Fill(table)

            If table.Columns.Contains(ColumnName) Then
                table.Clear()
                Return True
            Else
                table.Clear()
                Return False
            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Error on Modul 'DBFieldExists' " & vbLf & " " & ex.Message, "ACC-Ligamanager")
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Returns True without running SQL when TBName already exists. TBName is used only for that
    ''' check, so SQL must create the same table.
    ''' </summary>
    Function DBCreateTable(ByVal TBName As String, ByVal SQL As String) As Boolean
        ' Anlegen von Tabellen

        Try
            ' Prüfen on Tabell bereits vorhanden
            If (DBTableExist(TBName) = False) Then

                ' Tabelle erstellen
                Dim CreateCommand As OleDbCommand
                CreateCommand = New OleDbCommand(SQL, conn)
                CreateCommand.ExecuteNonQuery()
            End If
            Return True
        Catch ex As Exception
            ' Rückgabe Wert Fehlgeschlagen!
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Runs the caller's ALTER statement as given on the open shared connection. Any failure
    ''' returns False without a message.
    ''' </summary>
    Function DBInsertColum(ByVal SQL As String) As Boolean
        ' Anlegen von Spalten

        Try
            ' Spalte hinzufügen
            Dim AddFieldCommand As OleDbCommand
            AddFieldCommand = New OleDbCommand(SQL, conn)
            AddFieldCommand.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            ' Rückgabe Wert Fehlgeschlagen!
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Runs the caller's statement as given. False means it threw, and the cause is discarded.
    ''' </summary>
    Function DBInsertDaten(ByVal SQL As String) As Boolean
        ' Eingabe von Daten

        Try

            'SQL-Kommando zum Einfügen einer Zeile
            Dim SQLCommand As OleDbCommand
            SQLCommand = New OleDbCommand(SQL, conn)
            SQLCommand.ExecuteNonQuery()

            Return True

        Catch ex As Exception

            ' Rückgabe Wert Fehlgeschlagen!
            Return False

        End Try


    End Function

    ''' <summary>
    ''' Returns True both after the table is dropped and when it did not exist.
    ''' </summary>
    Function DBTableDelete(ByVal TBName As String) As Boolean

        Dim strSQL As String

        strSQL = "DROP TABLE  " & TBName

        Try
            ' Prüfen on Tabell bereits vorhanden
            If (DBTableExist(TBName)) Then

                ' Tabelle löschen
                Dim CreateCommand As OleDbCommand
                CreateCommand = New OleDbCommand(strSQL, conn)
                CreateCommand.ExecuteNonQuery()
            End If
            Return True
        Catch ex As Exception
            ' Rückgabe Wert Fehlgeschlagen!
            Return False
        End Try


    End Function

    ''' <summary>
    ''' True only says that the statement ran. A WHERE clause that matches no rows still returns
    ''' True.
    ''' </summary>
    Function DBDeletDaten(ByVal SQL As String) As Boolean
        ' Einzelnen Datensatz löschen

        Try
            ' Datensatz löschen
            Dim DBcommand As OleDbCommand
            DBcommand = New OleDbCommand(SQL, conn)
            DBcommand.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            ' Rückgabe Wert Fehlgeschlagen!
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same contract as DBInsertDaten: any exception returns False, and the shared connection must
    ''' be open.
    ''' </summary>
    Function DBDatenUpdate(ByVal SQL As String) As Boolean


        Try
            Dim DBUpdateCommand As OleDbCommand
            DBUpdateCommand = New OleDbCommand(SQL, conn)
            DBUpdateCommand.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' Rückgabe Wert Fehlgeschlagen!
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Copies the live file into DBBackupFiles under a versioned, time-stamped name. "yyy" prints a
    ''' four-digit year in full. Version "12" gives
    ''' ACCSM_Datenbank_V12_&lt;year&gt;-&lt;MM&gt;-&lt;dd&gt;__&lt;HHmmss&gt;.accdb.
    ''' </summary>
    Function DBFileSave() As Boolean
        Dim StrSourceDB As String     'Namen der Quelldatenbank per Pfad angeben (DB zum kopieren)
        Dim StrDestDB As String   'Namen der Ziel- / Backupdatenbank per Pfad angeben
        Dim DBVersion As String = GlobalV.GlobDBVersion
        Dim strDatum As String
        Dim strNewName As String

        ' aktuelles Datum auslesen und zum string wandeln - Formatierung YYY-MM-DD__HHmmss
        strDatum = DateTime.Now.ToString("yyy-MM-dd__HHmmss")

        ' AppData Pfad auf dem Laufwerk
        Dim commonData As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        'Namen der Quelldatenbank per Pfad angeben (DB zum kopieren)
        StrSourceDB = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"

        'Namen der Ziel- / Backupdatenbank per Pfad angeben
        strNewName = "ACCSM_Datenbank_V" + DBVersion + "_" + strDatum + ".accdb"
        StrDestDB = GlobalV.GlobPfad & "\DBBackupFiles\" & strNewName

        'Die Quelldatenbank kopieren und als Ziel- / Backupdatenbank benennen
        GlobalV.GlobDBBackupFile = strNewName

        If (FileCopyRename(StrSourceDB, StrDestDB) = False) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Overwrites the live database with a file from DBBackupFiles. Returns False and shows a
    ''' message when the copy fails.
    ''' </summary>
    Function DBFileResave(ByVal DBFileName As String)
        Dim commonData As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        Dim StrSourceDB As String     'Name der Quelldatenbank per Pfad angeben (DB zum übertragen bzw. überspielen)
        Dim StrDestDB As String       'Name der Zieldatenbank per Pfad angeben (DB die Plaziert werden soll)
        Dim StrFileName As String     'Namen der Zieldatei Datenbank per Pfad angeben (DB die Plaziert werden soll)

        '############## TEIL ZUM DATEIEN ÜBERSPIELEN - BEGIN ###############################

        'Namen der Quelldatenbank per Pfad angeben (DB zum kopieren)
        StrDestDB = GlobalV.GlobCommonData & "\ACCSM_Datenbank.accdb"
        StrFileName = DBFileName
        StrSourceDB = GlobalV.GlobPfad & "\DBBackupFiles\" & StrFileName

        'Die Connection der Datenbank wird bei vorhandener Instanz geschlossen damit man die Datei kopieren und sichern bzw überschreiben
        'kann (Zielfreigabe).
        DBConnectClose()

        'Die Quelldatenbank kopieren und als Ziel- / Backupdatenbank benennen
        If (FileCopyRename(StrSourceDB, StrDestDB) = False) Then
            MessageBox.Show(My.Resources.Resources_Lang.backupdberror)
            Return (False)
        Else
            Return (True)
        End If
        '############## TEIL ZUM DATEIEN ÜBERSPIELEN - ENDE ###############################

    End Function

    ''' <summary>
    ''' Compacts a copy rather than the live file. The sequence is: copy, compact the copy into the
    ''' Repair file, close the connection, delete the original, rename the Repair file to the
    ''' original name, then remove the copy.
    ''' </summary>
    Sub DBKompRep()

        Dim commonData As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        'Quell- und Zieldatenbank, der Quellname, sowie die Quellversion deklarieren und festlegen
        'Namen der Quelldatenbank per Pfad angeben (DB zum kopieren)
        Dim StrSourceDB As String = commonData & "\ACC-ServerManager_V4\ACCSM_Datenbank.accdb"
        'Namen der Ziel- / Backupdatenbank per Pfad angeben
        Dim StrDestDB As String = commonData & "\ACC-ServerManager_V4\ACCSM_DatenbankCopy.accdb"

        Dim StrDestDBCompRepair As String = commonData & "\ACC-ServerManager_V4\ACCSM_DatenbankRepair.accdb"

        Dim QuellName As String = "ACCSM_Datenbank.accdb" 'Quellname der Datenbank festlegen

        ' Test ob Dateien vorhanden sind um ggf. zu löschen
        If (FileAction(StrDestDB, "exist") = 1) Then
            FileAction(StrDestDB, "delete")
        End If
        If (FileAction(StrDestDBCompRepair, "exist") = 1) Then
            FileAction(StrDestDBCompRepair, "delete")
        End If

        'Die Quelldatenbank kopieren und als Ziel- / Backupdatenbank benennen
        If (FileCopyRename(StrSourceDB, StrDestDB) = False) Then
            MessageBox.Show(My.Resources.Resources_Lang.errorcopy, "ACCServerManager")
        Else
            'Das Backup komprimieren und den Namen / pfad für die 
            Try
                Dim oDBEngine As New Microsoft.Office.Interop.Access.Dao.DBEngine
                oDBEngine.CompactDatabase(StrDestDB, StrDestDBCompRepair)
                Application.DoEvents()
                ' The shared connection must be closed before the original file can be deleted.
                DBConnectClose()
                My.Computer.FileSystem.DeleteFile(StrSourceDB)
                My.Computer.FileSystem.RenameFile(StrDestDBCompRepair, QuellName)
                My.Computer.FileSystem.DeleteFile(StrDestDB)
                MessageBox.Show(My.Resources.Resources_Lang.dbserviceok, "ACCServerManager")
            Catch ex As Exception
                MessageBox.Show(My.Resources.Resources_Lang.dbkomperror, "ACCServerManager")
                My.Computer.FileSystem.DeleteFile(StrDestDB)
                If (FileAction(StrDestDBCompRepair, "exist") = 1) Then
                    My.Computer.FileSystem.DeleteFile(StrDestDBCompRepair)
                End If
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Opens its own local connection, which hides the module-level conn, and uses GlobAppPfad as
    ''' the folder. On any failure the method returns the Integer default 0.
    ''' </summary>
    Function MaxIndex(ByVal Tabelle As String, ByVal Spalte As String) As Integer
        ' Parameter:
        ' Tabelle - Tabellennamen
        ' Spalte  - Name der Spalte in der Tabelle
        ' Return Wert INTEGER max. Index

        Dim conn As OleDb.OleDbConnection

        ' Zugriff Verbindung für die DB holen
        Dim StrDatenbank As String = GlobalV.GlobAppPfad & "\ACCSM_Datenbank.accdb"

        ' Datenbank öffnen
        Try
            conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & StrDatenbank)
            conn.Open()

        Catch ex As Exception
            MessageBox.Show("Konnte keine Verbindung zur Datenbank herstellen!", "ACCServerManager")
        End Try

        ' SQL-Abfragen erstellen und Daten lesen 
        ' - max. Index lesen
        Try

            ' -------------------------------------------------------------------------
            ' Daten auslesen
            Dim Datenbank As OleDbDataAdapter
            Datenbank = New OleDbDataAdapter
            Dim SQL As String = "SELECT MAX(" & Spalte & ") as MaxSpalte FROM " & Tabelle
            Dim befehl As OleDb.OleDbCommand = New OleDb.OleDbCommand
            Dim leser As OleDb.OleDbDataReader

            ' Setzt des Select Befehl um alle Daten auszulesen und zu sortieren 
            befehl.Connection = conn
            befehl.CommandText = SQL
            Datenbank.SelectCommand = befehl

            'Starten des Lese Befehles und schreiben des in einer Liste
            leser = befehl.ExecuteReader()
            leser.Read()

            ' MAX over an empty table yields NULL. Converting that DBNull to Integer throws, so
            ' the method shows the error message and returns 0.
            MaxIndex = leser("MaxSpalte")

            ' Datenbankverbindung schließen nach erfolgreicher abfrage
            conn.Close()

        Catch ex As Exception
            MessageBox.Show("Fehler bei der SQL-Tabellenabfrage MaxIndex", "ACC-Ligamanager")
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Loads every table through the typed adapters and writes the same data twice, to DBBackup.xml
    ''' and DBBackup1.xml. Any exception returns False without a message.
    ''' </summary>
    Function DBSave() As Boolean
        Try

            Dim DSet_Backup As New DSet_Backup
            Dim DataTBACCBop As New DSet_BackupTableAdapters.ACCBopLawsTA
            Dim DataTBAccBopl As New DSet_BackupTableAdapters.ACCBopListenTA
            Dim DataTBAEntryL As New DSet_BackupTableAdapters.ACCEntrylistTA
            Dim DataTBAETeam As New DSet_BackupTableAdapters.ACCEntryTeamTA
            Dim DataTBAFahrer As New DSet_BackupTableAdapters.ACCFahrerTA
            Dim DataTBATeamF As New DSet_BackupTableAdapters.ACCTeamFahrerTA
            Dim DataTBATeam As New DSet_BackupTableAdapters.ACCTeamTA
            Dim DataTBTrack As New DSet_BackupTableAdapters.ACCTracksTA
            '
            Dim DataTBDCar As New DSet_BackupTableAdapters.DataCarsTA
            Dim DataTBDCat As New DSet_BackupTableAdapters.DataCatTA
            Dim DataTBDCup As New DSet_BackupTableAdapters.DataCupsTA
            Dim DataTBDNation As New DSet_BackupTableAdapters.DataNationTA
            '
            Dim DataTBDVerstion As New DSet_BackupTableAdapters.VersionTA

            'Verknüpfen der Tabellen aus der Datenbank
            Dim DTBTrack As DataTable = DSet_Backup.Tables("ACCTracks")
            Dim DTBBopLaws As DataTable = DSet_Backup.Tables("ACCBopLaws")
            Dim DTBBopLisRR As DataTable = DSet_Backup.Tables("ACCBopListen")
            Dim DTBBETeam As DataTable = DSet_Backup.Tables("ACCETeam")
            Dim DTBBatrFahrer As DataTable = DSet_Backup.Tables("ACCTeamFahrer")
            Dim DTBBTeam As DataTable = DSet_Backup.Tables("ACCTeam")
            Dim DTBBFahrer As DataTable = DSet_Backup.Tables("ACCFahrer")
            Dim DTBBEnlist As DataTable = DSet_Backup.Tables("ACCEntrylist")
            '
            Dim DTBDNation As DataTable = DSet_Backup.Tables("DataNation")
            Dim DTBDCups As DataTable = DSet_Backup.Tables("DataCups")
            Dim DTBDCat As DataTable = DSet_Backup.Tables("DataCat")
            Dim DTBDCar As DataTable = DSet_Backup.Tables("DataCars")
            '
            Dim DTBDVersion As DataTable = DSet_Backup.Tables("Version")

            ' Daten lesen
            DataTBTrack.Fill(DTBTrack)
            DataTBACCBop.Fill(DTBBopLaws)
            DataTBAccBopl.Fill(DTBBopLisRR)
            DataTBAETeam.Fill(DTBBETeam)
            DataTBDNation.Fill(DTBDNation)
            DataTBDCup.Fill(DTBDCups)
            DataTBDCat.Fill(DTBDCat)
            DataTBDCar.Fill(DTBDCar)
            DataTBATeamF.Fill(DTBBatrFahrer)
            DataTBATeam.Fill(DTBBTeam)
            DataTBAFahrer.Fill(DTBBFahrer)
            DataTBAEntryL.Fill(DTBBEnlist)
            DataTBDVerstion.Fill(DTBDVersion)

            ' Funktion zum sichern der Datenbank Dateien
            Dim Filename As String
            Dim Fileext As String
            Dim FileName1 As String

            Dim Path As String    ' Backup-Verzeichnis festlegen

            Filename = "DBBackup"
            Fileext = ".xml"

            Path = GlobalV.GlobPfad & "\DBBackup"
            ' Kontrolle ob Ordner vorhanden ist
            If FileAction(Path, "exist") = 0 Then
                DirAction(Path, "create")
            End If

            Dim FileName0 As String = GlobalV.GlobPfad & "\DBBackup\" & Filename & Fileext

            ' Example: with GlobPfad "C:\X" this is "C:\X\DBBackup\DBBackup1.xml", because the 1
            ' is concatenated as text.
            FileName1 = GlobalV.GlobPfad & "\DBBackup\" & Filename & 1 & Fileext

            ' Prüfen ob Dateien gleichen Inhaltes vorhanden sind
            MultiFileName(Path, Filename, Fileext)

            ' Daten schreiben
            DSet_Backup.WriteXml(FileName0)
            DSet_Backup.WriteXml(FileName1)
            ' Kontroll Meldung das die Datei geschrieben wurde
            MessageBox.Show(My.Resources.Resources_Lang.backupdb, "ACC ServerManager")

            Return (True)

        Catch ex As Exception

            Return (False)

        End Try
    End Function

    ''' <summary>
    ''' Replaces all league data with the contents of the XML file. A missing file is rejected with
    ''' a message before anything is deleted.
    ''' </summary>
    Function DBLoad(ByVal BFileName As String) As Boolean
        Dim Path As String    ' Aktuelles Dokumentenverzeichnis festlegen

        Try
            'Prüfen ob Datei vorhanden ist
            Path = GlobalV.GlobPfad & "\DBBackup\" & BFileName

            If (FileAction(Path, "exist") <> 1) Then
                MessageBox.Show(My.Resources.Resources_Lang.backupfileerror, "ACC ServerManager")
                Return (False)
            End If

            ' Datenbank Daten einlesen
            Dim DSet_Backup As New DSet_Backup
            Dim DataTBACCBop As New DSet_BackupTableAdapters.ACCBopLawsTA
            Dim DataTBAccBopl As New DSet_BackupTableAdapters.ACCBopListenTA
            Dim DataTBAEntryL As New DSet_BackupTableAdapters.ACCEntrylistTA
            Dim DataTBAETeam As New DSet_BackupTableAdapters.ACCEntryTeamTA
            Dim DataTBAFahrer As New DSet_BackupTableAdapters.ACCFahrerTA
            Dim DataTBATeamF As New DSet_BackupTableAdapters.ACCTeamFahrerTA
            Dim DataTBATeam As New DSet_BackupTableAdapters.ACCTeamTA
            Dim DataTBTrack As New DSet_BackupTableAdapters.ACCTracksTA
            '
            Dim DataTBDCar As New DSet_BackupTableAdapters.DataCarsTA
            Dim DataTBDCat As New DSet_BackupTableAdapters.DataCatTA
            Dim DataTBDCup As New DSet_BackupTableAdapters.DataCupsTA
            Dim DataTBDNation As New DSet_BackupTableAdapters.DataNationTA
            '
            Dim DataTBDVerstion As New DSet_BackupTableAdapters.VersionTA

            'Verknüpfen der Tabellen aus der Datenbank
            Dim DTBTrack As DataTable = DSet_Backup.Tables("ACCTracks")
            Dim DTBBopLaws As DataTable = DSet_Backup.Tables("ACCBopLaws")
            Dim DTBBopLisRR As DataTable = DSet_Backup.Tables("ACCBopListen")
            Dim DTBBETeam As DataTable = DSet_Backup.Tables("ACCETeam")
            Dim DTBBatrFahrer As DataTable = DSet_Backup.Tables("ACCTeamFahrer")
            Dim DTBBTeam As DataTable = DSet_Backup.Tables("ACCTeam")
            Dim DTBBFahrer As DataTable = DSet_Backup.Tables("ACCFahrer")
            Dim DTBBEnlist As DataTable = DSet_Backup.Tables("ACCEntrylist")
            '
            Dim DTBDNation As DataTable = DSet_Backup.Tables("DataNation")
            Dim DTBDCups As DataTable = DSet_Backup.Tables("DataCups")
            Dim DTBDCat As DataTable = DSet_Backup.Tables("DataCat")
            Dim DTBDCar As DataTable = DSet_Backup.Tables("DataCars")
            '
            Dim DTBDVersion As DataTable = DSet_Backup.Tables("Version")

            ' Datenbank einlesen
            DSet_Backup.ReadXml(Path)

            ' Every table is emptied after the XML is read. If a later Update throws, the method
            ' returns False and the deleted rows are not put back.
            DataTBACCBop.DeleteAll()
            DataTBAccBopl.DeleteAll()
            DataTBAEntryL.DeleteAll()
            DataTBAETeam.DeleteAll()
            DataTBAFahrer.DeleteAll()
            DataTBATeamF.DeleteAll()
            DataTBATeam.DeleteAll()
            DataTBTrack.DeleteAll()
            '
            DataTBDCar.DeleteAll()
            DataTBDCat.DeleteAll()
            DataTBDCup.DeleteAll()
            DataTBDNation.DeleteAll()
            '
            DataTBDVerstion.DeleteAll()


            ' Datnebank in lokale Tabellen übertragen
            DataTBTrack.Update(DTBTrack)
            DataTBACCBop.Update(DTBBopLaws)
            DataTBAccBopl.Update(DTBBopLisRR)
            DataTBAETeam.Update(DTBBETeam)

            DataTBDNation.Update(DTBDNation)
            DataTBDCup.Update(DTBDCups)
            DataTBDCat.Update(DTBDCat)
            DataTBDCar.Update(DTBDCar)

            DataTBATeamF.Update(DTBBatrFahrer)
            DataTBATeam.Update(DTBBTeam)
            DataTBAFahrer.Update(DTBBFahrer)
            DataTBAEntryL.Update(DTBBEnlist)

            DataTBDVerstion.Update(DTBDVersion)

            ' Kontroll Meldung das die Datei erfolgreich eingelesen wurde
            MessageBox.Show(My.Resources.Resources_Lang.backupread & vbLf & BFileName, "ACC ServerManager")

            Return (True)

        Catch ex As Exception
            Return (False)

        End Try

    End Function


#End Region

End Module
End Namespace
