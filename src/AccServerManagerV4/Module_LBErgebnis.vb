Namespace AccServerManagerV4
''' <summary>
''' Two routines build DataSets from typed DataSet classes and add an extra table to each. The
''' second routine gives its table nine integer columns and writes the whole DataSet, with its
''' schema, to an XML file.
''' </summary>
Module Module_LBErgebnis

    Sub TBErstellen()


        Dim spali As Integer
        Dim TabelieCount = New DSet_LBErgebnis()

        ' Adding a name that already exists in the typed DataSet throws DuplicateNameException.
        TabelieCount.Tables.Add("RennMatrix")

        For spali = 0 To TabelieCount.Tables.Count
        Next

    End Sub

    Sub TBErstellen2()


        Dim strPath As String = "e:\XMLdaten\xml_Dataset.xml"
        ' When the drive root of the fixed path is missing, for example with no E: drive, the file
        ' goes under local application data instead.
        If Not IO.Directory.Exists(IO.Path.GetPathRoot(strPath)) Then
            strPath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "XMLdaten", "xml_Dataset.xml")
        End If
        Dim nounDataSet As DataSet = New DSet_LeaderB()
        Dim nounTableAdapter As DSet_LeaderBTableAdapters.ACCLBLapsTA = New DSet_LeaderBTableAdapters.ACCLBLapsTA
        Dim nounTableAdapter1 As DSet_LeaderBTableAdapters.ACCLBLapSplitTA = New DSet_LeaderBTableAdapters.ACCLBLapSplitTA

        'Create Columns Table
        Dim tbl1 = New DataTable
        Dim tbl1Col As String

        ' Creates nine Int32 columns, named R2 to R10.
        For iCol As Integer = 2 To 10

            tbl1Col = "R" & iCol
            tbl1.Columns.Add(tbl1Col, GetType(Int32))

        Next

        ' The unnamed table receives a default name such as Table1 when added.
        nounDataSet.Tables.Add(tbl1)

        'Save XML Docu
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(strPath))
        ' WriteSchema embeds the inline schema, so ReadXml can later restore the Int32 column
        ' types.
        nounDataSet.WriteXml(strPath, XmlWriteMode.WriteSchema)

    End Sub


End Module
End Namespace
