Namespace AccServerManagerVX.DSet_BackupTableAdapters

    ' The adapters of DSet_Backup: each reads and writes one database table with the columns of its DataTable, through
    ' its key (see TableSql); Version has no key and is only appended to.

    Public Class ACCTracksTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCTracksDataTable)
        Public Sub New()
            ' The first argument is the database table and the second its key column. The
            ' DataTable in the generic argument is paired with them by hand, so renaming a table
            ' means editing both places.
            MyBase.New(TableSql("ACCTracks", "ID"))
        End Sub
    End Class

    Public Class ACCBopLawsTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCBopLawsDataTable)
        Public Sub New()
            ' ACCBopLaws and ACCBopListen differ only in their ending, so check that each adapter
            ' passes the table its DataTable mirrors.
            MyBase.New(TableSql("ACCBopLaws", "ID"))
        End Sub
    End Class

    Public Class ACCBopListenTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCBopListenDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCBopListen", "ID"))
        End Sub
    End Class

    Public Class ACCEntrylistTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCEntrylistDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCEntrylist", "ID"))
        End Sub
    End Class

    ''' <summary>Table ACCEntryTeam, DataTable ACCETeam.</summary>
    Public Class ACCEntryTeamTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCETeamDataTable)
        Public Sub New()
            ' The database table is ACCEntryTeam while the DataTable is ACCETeam, so searching for
            ' one name will not find the other.
            MyBase.New(TableSql("ACCEntryTeam", "ID"))
        End Sub
    End Class

    Public Class ACCFahrerTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCFahrerDataTable)
        Public Sub New()
            ' ACCFahrer is the only table in this file keyed on SteamID; every other adapter that
            ' passes a key passes ID.
            MyBase.New(TableSql("ACCFahrer", "SteamID"))
        End Sub
    End Class

    Public Class ACCTeamFahrerTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCTeamFahrerDataTable)
        Public Sub New()
            ' ACCTeamFahrer rows are keyed on their own ID, not on the driver's SteamID that keys
            ' ACCFahrer.
            MyBase.New(TableSql("ACCTeamFahrer", "ID"))
        End Sub
    End Class

    Public Class ACCTeamTA
        Inherits OleDbTableAdapter(Of DSet_Backup.ACCTeamDataTable)
        Public Sub New()
            MyBase.New(TableSql("ACCTeam", "ID"))
        End Sub
    End Class

    Public Class DataCarsTA
        Inherits OleDbTableAdapter(Of DSet_Backup.DataCarsDataTable)
        Public Sub New()
            ' DataCars is also read by the Bop and entry list adapters with only ID and Fahrzeug;
            ' this backup adapter goes through TableSql instead.
            MyBase.New(TableSql("DataCars", "ID"))
        End Sub
    End Class

    Public Class DataCatTA
        Inherits OleDbTableAdapter(Of DSet_Backup.DataCatDataTable)
        Public Sub New()
            MyBase.New(TableSql("DataCat", "ID"))
        End Sub
    End Class

    Public Class DataCupsTA
        Inherits OleDbTableAdapter(Of DSet_Backup.DataCupsDataTable)
        Public Sub New()
            MyBase.New(TableSql("DataCups", "ID"))
        End Sub
    End Class

    Public Class DataNationTA
        Inherits OleDbTableAdapter(Of DSet_Backup.DataNationDataTable)
        Public Sub New()
            MyBase.New(TableSql("DataNation", "ID"))
        End Sub
    End Class

    Public Class VersionTA
        Inherits OleDbTableAdapter(Of DSet_Backup.VersionDataTable)
        Public Sub New()
            ' This is the only call in the file that passes no key column to TableSql.
            MyBase.New(TableSql("Version"))
        End Sub
    End Class

End Namespace
