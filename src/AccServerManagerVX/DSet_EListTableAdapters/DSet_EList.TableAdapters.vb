Namespace AccServerManagerVX.DSet_EListTableAdapters

    Public Class DEntrylistTA
        Inherits OleDbTableAdapter(Of DSet_EList.DEntrylistDataTable)
        Public Sub New()
            ' Unlike the Bop and AutoRunServer adapters, this INSERT names ID and binds it first,
            ' so a new entry list row must already carry its ID when it is written.
            MyBase.New("SELECT ID, EName, EBeschreibung, ForceEL, ID_BoP FROM ACCEntrylist",
                       "INSERT INTO ACCEntrylist (ID, EName, EBeschreibung, ForceEL, ID_BoP) VALUES (?, ?, ?, ?, ?)",
                       "UPDATE ACCEntrylist SET EName = ?, EBeschreibung = ?, ForceEL = ?, ID_BoP = ? WHERE ID = ?",
                       "DELETE FROM ACCEntrylist WHERE ID = ?")
        End Sub
    End Class

    Public Class DEntryTeamTA
        Inherits OleDbTableAdapter(Of DSet_EList.DEntryTeamDataTable)
        ''' <summary>
        ''' The base SELECT, the INSERT and FillBy all share this list, so the twelve INSERT markers
        ''' follow its order. Adding a column means adding a marker here and an assignment in the
        ''' UPDATE.
        ''' </summary>
        Private Const Columns As String = "ID, ID_EntryList, Teamname, Startnummer, ForcedCarmodel, GridPos, CastomCar, BoP_Restrictor, BoP_Balast, OverrideCar, OverrideDriver, OverrideAdmin"
        Public Sub New()
            MyBase.New("SELECT " & Columns & " FROM ACCEntryTeam",
                       "INSERT INTO ACCEntryTeam (" & Columns & ") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                       "UPDATE ACCEntryTeam SET ID_EntryList = ?, Teamname = ?, Startnummer = ?, ForcedCarmodel = ?, GridPos = ?, CastomCar = ?, BoP_Restrictor = ?, BoP_Balast = ?, OverrideCar = ?, OverrideDriver = ?, OverrideAdmin = ? WHERE ID = ?",
                       "DELETE FROM ACCEntryTeam WHERE ID = ?")
        End Sub
        ''' <summary>
        ''' Loads the teams of one entry list by binding the list ID to the one marker. The form
        ''' instead fills all teams and narrows them with a view filter.
        ''' </summary>
        Public Function FillBy(ByVal dataTable As DSet_EList.DEntryTeamDataTable, ByVal ID_EntryList As Integer) As Integer
            Return FillWhere(dataTable, "SELECT " & Columns & " FROM ACCEntryTeam WHERE ID_EntryList = ?", ID_EntryList)
        End Function
    End Class

    Public Class DTeamFahrerTA
        Inherits OleDbTableAdapter(Of DSet_EList.DTeamFahrerDataTable)
        Public Sub New()
            ' As in DEntrylistTA, the INSERT passes ID as its first value, so new seat rows carry
            ' their ID from the data set.
            MyBase.New("SELECT ID, ID_Team, TPos, ID_Steam, ID_Kategorie, ID_Cup FROM ACCTeamFahrer",
                       "INSERT INTO ACCTeamFahrer (ID, ID_Team, TPos, ID_Steam, ID_Kategorie, ID_Cup) VALUES (?, ?, ?, ?, ?, ?)",
                       "UPDATE ACCTeamFahrer SET ID_Team = ?, TPos = ?, ID_Steam = ?, ID_Kategorie = ?, ID_Cup = ? WHERE ID = ?",
                       "DELETE FROM ACCTeamFahrer WHERE ID = ?")
        End Sub
        ''' <summary>
        ''' Binds the team ID to the single marker, so ID_Team = 7 yields only the driver seats of
        ''' team 7.
        ''' </summary>
        Public Function FillByTeamID(ByVal dataTable As DSet_EList.DTeamFahrerDataTable, ByVal ID_Team As Integer) As Integer
            Return FillWhere(dataTable, "SELECT ID, ID_Team, TPos, ID_Steam, ID_Kategorie, ID_Cup FROM ACCTeamFahrer WHERE ID_Team = ?", ID_Team)
        End Function
    End Class

    Public Class DFahrerTA
        Inherits OleDbTableAdapter(Of DSet_EList.DFahrerDataTable)
        Public Sub New()
            ' SteamID appears twice in the UPDATE: first as a value that is set, then as the last
            ' marker in the WHERE clause that selects the row.
            MyBase.New("SELECT SteamID, Kurz, Vorname, Nachname, Nation FROM ACCFahrer",
                       "INSERT INTO ACCFahrer (SteamID, Kurz, Vorname, Nachname, Nation) VALUES (?, ?, ?, ?, ?)",
                       "UPDATE ACCFahrer SET SteamID = ?, Kurz = ?, Vorname = ?, Nachname = ?, Nation = ? WHERE SteamID = ?",
                       "DELETE FROM ACCFahrer WHERE SteamID = ?")
        End Sub
    End Class

    Public Class LBoardTA
        Inherits OleDbTableAdapter(Of DSet_EList.LBoardDataTable)
        Public Sub New()
            ' ID is inserted explicitly here too, as in the entry list and team driver tables.
            MyBase.New("SELECT ID, Platz, Zeit, SteamID FROM LBoard",
                       "INSERT INTO LBoard (ID, Platz, Zeit, SteamID) VALUES (?, ?, ?, ?)",
                       "UPDATE LBoard SET Platz = ?, Zeit = ?, SteamID = ? WHERE ID = ?",
                       "DELETE FROM LBoard WHERE ID = ?")
        End Sub
    End Class

    Public Class ABF_ELFahrerTA
        Inherits OleDbTableAdapter(Of DSet_EList.ABF_ELFahrerDataTable)
        Public Sub New()
            ' This is a read-only join with no write commands. A team seat whose ID_Steam has no
            ' matching ACCFahrer row is dropped by the INNER JOIN, and each match yields one
            ' result row.
            MyBase.New("SELECT ACCTeamFahrer.ID_Team, ACCTeamFahrer.TPos, ACCFahrer.SteamID, ACCFahrer.Kurz, ACCFahrer.Vorname, ACCFahrer.Nachname, ACCTeamFahrer.ID_Kategorie, ACCTeamFahrer.ID_Cup, ACCFahrer.Nation FROM (ACCTeamFahrer INNER JOIN ACCFahrer ON ACCTeamFahrer.ID_Steam = ACCFahrer.SteamID)")
        End Sub
    End Class

    Public Class ABF_ACCFahrerTA
        Inherits OleDbTableAdapter(Of DSet_EList.ABF_ACCFahrerDataTable)
        Public Sub New()
            ' The display name is built in SQL with the Access & operator, so first name A and
            ' last name B give "A B".
            MyBase.New("SELECT SteamID, Vorname & ' ' & Nachname AS Name FROM ACCFahrer")
        End Sub
    End Class

    Public Class DCarsTA
        Inherits OleDbTableAdapter(Of DSet_EList.DCarsDataTable)
        Public Sub New()
            ' This lookup and the three below have only a SELECT, so they are loaded but never
            ' written through their adapters.
            MyBase.New("SELECT ID, Fahrzeug FROM DataCars")
        End Sub
    End Class

    Public Class DCatTA
        Inherits OleDbTableAdapter(Of DSet_EList.DCatDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Kategorie FROM DataCat")
        End Sub
    End Class

    Public Class DCupsTA
        Inherits OleDbTableAdapter(Of DSet_EList.DCupsDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, CUp FROM DataCups")
        End Sub
    End Class

    Public Class DNationTA
        Inherits OleDbTableAdapter(Of DSet_EList.DNationDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Nation FROM DataNation")
        End Sub
    End Class

    ''' <summary>
    ''' Of the ten adapters held here, UpdateAll writes five. The four lookups and ABF_ACCFahrerTA
    ''' have no write commands.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property DEntrylistTA As DEntrylistTA
        Public Property DEntryTeamTA As DEntryTeamTA
        Public Property DTeamFahrerTA As DTeamFahrerTA
        Public Property DFahrerTA As DFahrerTA
        Public Property LBoardTA As LBoardTA
        Public Property ABF_ACCFahrerTA As ABF_ACCFahrerTA
        Public Property DCarsTA As DCarsTA
        Public Property DCatTA As DCatTA
        Public Property DCupsTA As DCupsTA
        Public Property DNationTA As DNationTA

        ''' <summary>Writes the changes of each table whose adapter is set, parents before children.</summary>
        Public Function UpdateAll(ByVal dataSet As DSet_EList) As Integer
            ' The order is entry lists, teams, drivers, then team drivers and LBoard. DTeamFahrer
            ' rows refer to a team through ID_Team and a driver through ID_Steam, so they come
            ' after both.
            Return UpdateEach(dataSet, DEntrylistTA, DEntryTeamTA, DFahrerTA, DTeamFahrerTA, LBoardTA)
        End Function
    End Class

End Namespace
