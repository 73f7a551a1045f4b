Namespace AccServerManagerVX.DSet_BopTableAdapters

    Public Class ACCBopListenTA
        Inherits OleDbTableAdapter(Of DSet_Bop.ACCBopListenDataTable)
        Public Sub New()
            ' The ? markers are bound by position, not by name, so each command's markers follow
            ' its column list order. The INSERT leaves out ID so the database supplies it, and the
            ' UPDATE puts the key marker last.
            MyBase.New("SELECT ID, BopName, BopBeschreibung FROM ACCBopListen",
                       "INSERT INTO ACCBopListen (BopName, BopBeschreibung) VALUES (?, ?)",
                       "UPDATE ACCBopListen SET BopName = ?, BopBeschreibung = ? WHERE ID = ?",
                       "DELETE FROM ACCBopListen WHERE ID = ?")
        End Sub
    End Class

    Public Class ACCBopLawsTA
        Inherits OleDbTableAdapter(Of DSet_Bop.ACCBopLawsDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, ID_BopListe, BopTrack, BopCarID, BopBalast, BopRestrictor FROM ACCBopLaws",
                       "INSERT INTO ACCBopLaws (ID_BopListe, BopTrack, BopCarID, BopBalast, BopRestrictor) VALUES (?, ?, ?, ?, ?)",
                       "UPDATE ACCBopLaws SET ID_BopListe = ?, BopTrack = ?, BopCarID = ?, BopBalast = ?, BopRestrictor = ? WHERE ID = ?",
                       "DELETE FROM ACCBopLaws WHERE ID = ?")
        End Sub
        ''' <summary>
        ''' Loads only the laws of one BoP list. FillWhere runs the base column list with the list
        ''' ID bound to the single marker, so ID_BopListe = 3 gives only the rows of list 3, and its
        ''' count is returned unchanged.
        ''' </summary>
        Public Function FillBy(ByVal dataTable As DSet_Bop.ACCBopLawsDataTable, ByVal ID_BopListe As Integer) As Integer
            Return FillWhere(dataTable, "SELECT ID, ID_BopListe, BopTrack, BopCarID, BopBalast, BopRestrictor FROM ACCBopLaws WHERE ID_BopListe = ?", ID_BopListe)
        End Function
    End Class

    Public Class DataCarsTA
        Inherits OleDbTableAdapter(Of DSet_Bop.DataCarsDataTable)
        Public Sub New()
            ' Only a SELECT is given, so this adapter loads the car lookup and has no command to
            ' write DataCars.
            MyBase.New("SELECT ID, Fahrzeug FROM DataCars")
        End Sub
    End Class

    Public Class ACCTracksTA
        Inherits OleDbTableAdapter(Of DSet_Bop.ACCTracksDataTable)
        Public Sub New()
            MyBase.New("SELECT ID, Pack, Saisson, Track, Trackname FROM ACCTracks")
        End Sub
    End Class

    ''' <summary>
    ''' Carries the four adapters as settable properties; nothing in this class sets them or writes
    ''' the data set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property ACCBopListenTA As ACCBopListenTA
        Public Property ACCBopLawsTA As ACCBopLawsTA
        Public Property DataCarsTA As DataCarsTA
        Public Property ACCTracksTA As ACCTracksTA
    End Class

End Namespace
