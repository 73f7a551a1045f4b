' Builds DataSet tables in memory: TBErstellen adds an empty RennMatrix table to a
' DSet_LBErgebnis, and TBErstellen2 adds a table of Integer columns R2 to R10 to a DSet_LeaderB
' and writes it, schema included, to a fixed XML path.
Namespace AccServerManagerVX
Module Module_LBErgebnis

    Sub TBErstellen()
        Dim ds As New DSet_LBErgebnis
        Dim strTable As String = "RennMatrix"
        ds.Tables.Add(strTable)
        For i As Integer = 0 To ds.Tables.Count
        Next
    End Sub
    Sub TBErstellen2()
        Dim datei As String = "e:\XMLdaten\xml_Dataset.xml"
        Dim ds As New DSet_LeaderB
        Dim da1 As New DSet_LeaderBTableAdapters.ACCLBLapsTA
        Dim da2 As New DSet_LeaderBTableAdapters.ACCLBLapSplitTA
        Dim dt As New DataTable
        Dim rn As String
        For i As Integer = 2 To 10
            rn = "R" & i
            dt.Columns.Add(rn, GetType(Integer))
        Next
        ds.Tables.Add(dt)
        ds.WriteXml(datei, XmlWriteMode.WriteSchema)

    End Sub
End Module
End Namespace
