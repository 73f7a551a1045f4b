Namespace AccServerManagerVX.DSet_EntryListTableAdapters

    Public Class TB_DataCarsTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.TB_DataCarsDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Fahrzeug FROM DataCars")
        End Sub
    End Class

    Public Class TB_DataCatTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.TB_DataCatDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Kategorie FROM DataCat")
        End Sub
    End Class

    Public Class TB_DataFahrerTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.TB_DataFahrerDataTable)
        Public Sub New()
            MyBase.New("SELECT SteamID, Kurz, Vorname, Nachname, Kathegorie, TeamID, TPos FROM DataFahrer")
        End Sub
    End Class

    Public Class TB_DataTeamTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.TB_DataTeamDataTable)
        Public Sub New()
            MyBase.New("SELECT TeamID, Teamname, Startnummer, Rennwagen, Customcar, Customcaruse, Fahrerinfo, Serveradmin, [Elist-ID] FROM DataTeam")
        End Sub
    End Class

    Public Class ABF_FahrerTA
        Inherits OleDbTableAdapter(Of DSet_EntryList.ABF_FahrerDataTable)
        Public Sub New()
            MyBase.New("SELECT SteamID, Kurz, Vorname, Nachname, Kathegorie, TPos, TeamID FROM DataFahrer")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property TB_DataCarsTA As TB_DataCarsTA
        Public Property ABF_FahrerTA As ABF_FahrerTA
        Public Property TB_DataCatTA As TB_DataCatTA
        Public Property TB_DataFahrerTA As TB_DataFahrerTA
        Public Property TB_DataTeamTA As TB_DataTeamTA
    End Class

End Namespace
