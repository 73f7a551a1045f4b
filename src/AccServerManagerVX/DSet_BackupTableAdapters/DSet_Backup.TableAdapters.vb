Imports System.Data.OleDb

Namespace AccServerManagerVX.DSet_BackupTableAdapters

    ''' <summary>
    ''' The adapters of DSet_Backup: each reads and writes one database table with the columns of its DataTable.
    ''' Update inserts every column, the key too, so that a restored backup keeps its IDs; modified and deleted rows
    ''' are written through the key (the first column). Version has no key and is only inserted.
    ''' </summary>
    Public MustInherit Class BackupTA
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _table As String
        Private ReadOnly _columns As String()
        Private ReadOnly _hasKey As Boolean

        Protected Sub New(table As String, hasKey As Boolean, ParamArray columns As String())
            _table = table
            _hasKey = hasKey
            _columns = columns
        End Sub

        Private Function NewConnection() As OleDbConnection
            Return New OleDbConnection(My.MySettings.Default.ACCSM_DatenbankConnectionString)
        End Function

        Private Shared Function Param(column As String, version As DataRowVersion) As OleDbParameter
            Return New OleDbParameter(column, OleDbType.[Variant], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), column, version, False, Nothing)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            dataTable.Clear()
            Using da As New OleDbDataAdapter("SELECT " & String.Join(", ", _columns) & " FROM " & _table, NewConnection())
                Return da.Fill(dataTable)
            End Using
        End Function

        Public Function DeleteAll() As Integer
            Using conn = NewConnection()
                conn.Open()
                Return New OleDbCommand("DELETE FROM " & _table, conn).ExecuteNonQuery()
            End Using
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using conn = NewConnection(), da As New OleDbDataAdapter()
                da.InsertCommand = New OleDbCommand("INSERT INTO " & _table & " (" & String.Join(", ", _columns) & ") VALUES (" & String.Join(", ", _columns.Select(Function(c) "?")) & ")", conn)
                For Each c In _columns
                    da.InsertCommand.Parameters.Add(Param(c, DataRowVersion.Current))
                Next
                If _hasKey Then
                    Dim key = _columns(0)
                    da.UpdateCommand = New OleDbCommand("UPDATE " & _table & " SET " & String.Join(", ", _columns.Select(Function(c) c & " = ?")) & " WHERE " & key & " = ?", conn)
                    For Each c In _columns
                        da.UpdateCommand.Parameters.Add(Param(c, DataRowVersion.Current))
                    Next
                    da.UpdateCommand.Parameters.Add(Param(key, DataRowVersion.Original))
                    da.DeleteCommand = New OleDbCommand("DELETE FROM " & _table & " WHERE " & key & " = ?", conn)
                    da.DeleteCommand.Parameters.Add(Param(key, DataRowVersion.Original))
                End If
                Return da.Update(dataTable)
            End Using
        End Function
    End Class

    Public Class ACCTracksTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCTracks", True, "ID", "Pack", "Saisson", "Track", "Trackname")
        End Sub
    End Class

    Public Class ACCBopLawsTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCBopLaws", True, "ID", "ID_BopListe", "BopTrack", "BopCarID", "BopBalast", "BopRestrictor")
        End Sub
    End Class

    Public Class ACCBopListenTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCBopListen", True, "ID", "BopName", "BopBeschreibung")
        End Sub
    End Class

    Public Class ACCEntrylistTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCEntrylist", True, "ID", "EName", "EBeschreibung", "ForceEL", "ID_BoP")
        End Sub
    End Class

    ''' <summary>Table ACCEntryTeam, DataTable ACCETeam.</summary>
    Public Class ACCEntryTeamTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCEntryTeam", True, "ID", "ID_EntryList", "Teamname", "Startnummer", "GridPos", "ForcedCarmodel", "CastomCar", "BoP_Balast", "BoP_Restrictor", "OverrideCar", "OverrideDriver", "OverrideAdmin")
        End Sub
    End Class

    Public Class ACCFahrerTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCFahrer", True, "SteamID", "Kurz", "Vorname", "Nachname", "Nation")
        End Sub
    End Class

    Public Class ACCTeamFahrerTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCTeamFahrer", True, "ID", "ID_Team", "TPos", "ID_Steam", "ID_Kategorie", "ID_Cup")
        End Sub
    End Class

    Public Class ACCTeamTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("ACCTeam", True, "ID", "Teamname", "NationID")
        End Sub
    End Class

    Public Class DataCarsTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("DataCars", True, "ID", "Fahrzeug")
        End Sub
    End Class

    Public Class DataCatTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("DataCat", True, "ID", "Kategorie")
        End Sub
    End Class

    Public Class DataCupsTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("DataCups", True, "ID", "CUp")
        End Sub
    End Class

    Public Class DataNationTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("DataNation", True, "ID", "Nation")
        End Sub
    End Class

    Public Class VersionTA
        Inherits BackupTA
        Public Sub New()
            MyBase.New("Version", False, "Autor", "Version", "Stand")
        End Sub
    End Class

End Namespace
