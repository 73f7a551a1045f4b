' Builds balance-of-performance lists from the database tables and exports them as JSON files. A
' count query tells whether a list already has entries. The export loads the entries of the list
' picked on Form_Bop and writes them, sorted by track, to a file named after the list in the
' Boplisten folder.
Imports AccServerManagerV4.DSet_AccTableAdapters
Imports AccServerManagerV4.DSet_BopTableAdapters
Imports Newtonsoft.Json

Namespace AccServerManagerV4
Module Module_JsonBop


    ''' <summary>
    ''' Fills the complete laws table and returns how many rows belong to the given list ID; 0 means
    ''' the list has no entries.
    ''' </summary>
    Public Function TestBoPVorhanden(BopID As Integer)
        Dim ACCBopLawslist As New ACCBopLawsTA
        Dim BOPLawsTable As DataTable = New DSet_Bop.ACCBopLawsDataTable
        ACCBopLawslist.Fill(BOPLawsTable)

        Dim Suchtext As String = "ID_BopListe" + " = '" & BopID & "'"

        Return BOPLawsTable.Select(Suchtext).Length

    End Function

    Public Sub JsonBopSave(BopListName As String)

        Dim BoP As New Module_JSONKlassen.eingangsliste
        Dim boplisting As Module_JSONKlassen.boplisting
        Dim IDBopListe As String
        Dim Eintrag As Module_JSONKlassen.BopEntry
        Dim DirPfad As String = GlobalV.GlobPfad + "\Boplisten"
        Dim ZielDatei As String

        ' Creates the Boplisten folder on first use so the write below has a target directory.
        If Module_Datei.DirAction(DirPfad, "exist") = 0 Then Module_Datei.DirAction(DirPfad, "create")

        ' The list ID comes from the combo box selection, while BopListName sets only the output
        ' file name.
        IDBopListe = Form_Bop.Comb_BopErstellen.SelectedValue
        ZielDatei = GlobalV.GlobPfad + "\Boplisten\" + BopListName + ".json"


        Dim ACCBopLists As New ACCBopListenTA
        Dim ACCBopLawslist As New ACCBopLawsTA
        Dim BopListenTable As DataTable = New DSet_Bop.ACCBopListenDataTable
        Dim BOPLawsTable As DataTable = New DSet_Bop.ACCBopLawsDataTable


        BopListenTable.Clear()
        BOPLawsTable.Clear()


        ACCBopLists.Fill(BopListenTable)
        ACCBopLawslist.FillBy(BOPLawsTable, IDBopListe)


        boplisting = New Module_JSONKlassen.boplisting

        Dim suchzeile As String
        Dim SortierungBOP As String


        Dim i As Integer = 0
        Dim BOPListIDRow As Integer


        Dim InListCount As Integer
        suchzeile = "ID_BopListe = '" + IDBopListe + "'"
        SortierungBOP = "BopTrack ASC"
        Dim BOPListIDSelect As DataRow() = BOPLawsTable.Select(suchzeile, SortierungBOP)

        ' With 3 matching rows InListCount is 2, so entries gets indexes 0 to 2; with no rows it
        ' is -1, the array ends up empty and the loop does not run.
        InListCount = BOPListIDSelect.Length - 1


        ReDim Preserve boplisting.entries(InListCount)

        Dim SavePfad As String

        SavePfad = ZielDatei

        ' Any earlier export with the same name is removed before writing.
        Module_Datei.FileAction(SavePfad, "delete")


        For BOPListIDRow = 0 To InListCount

            Eintrag = New Module_JSONKlassen.BopEntry
            Eintrag.track = BOPListIDSelect(BOPListIDRow).Item("BopTrack")
            Eintrag.carModel = BOPListIDSelect(BOPListIDRow).Item("BopCarID")
            Eintrag.ballastKg = BOPListIDSelect(BOPListIDRow).Item("BopBalast")
            Eintrag.restrictor = BOPListIDSelect(BOPListIDRow).Item("BopRestrictor")


            ' The counter i increases in step with BOPListIDRow, so each entry keeps the
            ' track-sorted order from the Select.
            boplisting.entries(i) = Eintrag


            i = i + 1

        Next


        ' Only serialization and writing sit inside this Try; on failure the message is shown and
        ' the success message below is skipped.
        Try
            Dim objWriter1 As String = JsonConvert.SerializeObject(boplisting, Formatting.Indented)
            Module_Datei.WriteJsonUTF16(SavePfad, objWriter1)

        Catch es1 As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors + ": " + es1.Message, "Prozedur JsonBopsave()")
            Exit Sub
        End Try

        MessageBox.Show(My.Resources.Resources_Lang.boplistcreate + vbLf + BopListName, "ACC-ServerManager")
    End Sub

End Module
End Namespace
