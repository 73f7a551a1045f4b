' Builds BoP list files from the DSet_Bop dataset: one function counts the law rows stored for a
' list ID, and JsonBopSave turns the law rows of the list selected on Form_Bop into a JSON file
' under GlobPfad\Boplisten, sorted by track. The rows are copied into an array of BopEntry objects
' inside a boplisting, which Json.NET serializes and Module_Datei writes as UTF-16.
Imports Newtonsoft.Json
Imports System.Windows.Forms

Namespace AccServerManagerVX
Module Module_JsonBop

    ''' <summary>
    ''' Loads every law row, then counts those whose ID_BopListe equals BopID; three matching rows
    ''' return 3, and 0 means none. With no As clause, the count is returned as Object.
    ''' </summary>
    Public Function TestBoPVorhanden(ByVal BopID As Integer)

        Dim TableadapterBOPLawsTest As New DSet_BopTableAdapters.ACCBopLawsTA
        Dim datatableBOPLawsTest As New DSet_Bop.ACCBopLawsDataTable
        Dim DatensatzCount As Integer

        TableadapterBOPLawsTest.Fill(datatableBOPLawsTest)
        Dim filterexpression As String = "ID_BopListe = '" & BopID & "'"
        DatensatzCount = datatableBOPLawsTest.Select(filterexpression).Length

        TestBoPVorhanden = DatensatzCount

    End Function

    ''' <summary>
    ''' BopListName only names the output file, while the rows come from the list ID selected in
    ''' Comb_BopErstellen.
    ''' </summary>
    Public Sub JsonBopSave(ByVal BopListName As String)

        Dim BoPSettingsJSON As New Module_JSONKlassen.eingangsliste

        ' Damit JSON so aussieht wie der ACC Serverplaner hat

        Dim BopListingJSON As Module_JSONKlassen.boplisting
        Dim BopListingEntryJSON As Module_JSONKlassen.BopEntry

        Dim DirJSON As String
        Dim BopListID As String
        Dim dateiname As String
        Dim tabellenz As Integer = 0

        Dim tableadapterbop As New DSet_BopTableAdapters.ACCBopListenTA
        Dim tableadapterBOPLaws As New DSet_BopTableAdapters.ACCBopLawsTA
        Dim datatableBOP As New DSet_Bop.ACCBopListenDataTable
        Dim datatableBOPLaws As New DSet_Bop.ACCBopLawsDataTable
        Dim datenreihen As DataRow()

        Dim counter As Integer
        Dim DatensatzCount As Integer
        Dim filterexpression As String
        Dim orderexpression As String

        'JSON Ordner anlegen
        DirJSON = GlobalV.GlobPfad & "\Boplisten"

        If Module_Datei.DirAction(DirJSON, "exist") = 0 Then
            Module_Datei.DirAction(DirJSON, "create")
        End If

        BopListID = Form_Bop.Comb_BopErstellen.SelectedValue
        dateiname = GlobalV.GlobPfad & "\Boplisten\" & BopListName & ".json"

        datatableBOP.Clear()
        datatableBOPLaws.Clear()

        tableadapterbop.Fill(datatableBOP)
        ' FillBy already limits the rows to BopListID, and the Select below filters on the same ID
        ' again and adds the BopTrack ordering.
        tableadapterBOPLaws.FillBy(datatableBOPLaws, BopListID)

        BopListingJSON = New Module_JSONKlassen.boplisting
        filterexpression = "ID_BopListe = '" & BopListID & "'"
        orderexpression = "BopTrack ASC"
        datenreihen = datatableBOPLaws.Select(filterexpression, orderexpression)
        ' Four matching rows give 3, so entries gets indices 0 to 3; no rows give -1, an empty
        ' array, and the file then holds an empty entries list.
        DatensatzCount = datenreihen.Length - 1 'Anzahl Boplaws Datensätze ist Redim Preserve MAX-Array
        ReDim Preserve BopListingJSON.entries(DatensatzCount)
        Module_Datei.FileAction(dateiname, "delete")

        For counter = 0 To DatensatzCount

            BopListingEntryJSON = New Module_JSONKlassen.BopEntry
            BopListingEntryJSON.track = datenreihen(counter)("BopTrack")
            BopListingEntryJSON.carModel = datenreihen(counter)("BopCarID")
            BopListingEntryJSON.ballastKg = datenreihen(counter)("BopBalast")
            BopListingEntryJSON.restrictor = datenreihen(counter)("BopRestrictor")
            ' tabellenz advances in step with counter, so each row lands at its own index in the
            ' order of the sorted Select.
            BopListingJSON.entries(tabellenz) = BopListingEntryJSON

            tabellenz = tabellenz + 1
        Next

        ' Only serializing and writing are guarded: a failure here shows an error and returns
        ' before the success message, while errors during filling or copying reach the caller.
        Try
            Dim text As String
            text = JsonConvert.SerializeObject(BopListingJSON, Formatting.Indented)

            Module_Datei.WriteJsonUTF16(dateiname, text)

        Catch ex As Exception
            MessageBox.Show(My.Resources.Resources_Lang.errors & ": " & ex.Message, "Prozedur JsonBopsave()")
            Return
        End Try

        MessageBox.Show(My.Resources.Resources_Lang.boplistcreate & vbLf & BopListName, "ACC-ServerManager")

    End Sub

End Module
End Namespace
